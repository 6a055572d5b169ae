Namespace Voxel

    ''' <summary>
    ''' Incoterms carried as three XML attributes on one element. XmlSerializer needs a public
    ''' parameterless constructor, and this class relies on the implicit one. Adding a constructor
    ''' with parameters therefore also requires an empty one. Serializable only affects runtime
    ''' binary serialization; XmlSerializer ignores it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class clsIncoterms

        ''' <summary>
        ''' Backing fields are private and never appear in the XML, because XmlSerializer works only
        ''' through the public read-write properties. A property left read-only would be skipped.
        ''' </summary>
        Private codeField As String

        ''' <summary>
        ''' Stays Nothing until assigned. Reading an element that has no Year attribute also leaves
        ''' it Nothing, so code that parses the year has to handle Nothing as well as non-numeric
        ''' text.
        ''' </summary>
        Private yearField As String

        ''' <summary>
        ''' Like the other two fields, this starts as Nothing, so a new clsIncoterms with nothing
        ''' assigned serializes as an element with no attributes at all.
        ''' </summary>
        Private deliveryPointField As String

        ''' <summary>
        ''' The attribute name is the property name exactly as spelled, and XML matching is
        ''' case-sensitive. Renaming Code changes what is written and what can be read back. A
        ''' Nothing value omits the attribute instead of writing an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Code() As String
            Get
                ' Strings are immutable, so returning the stored reference gives no caller a way
                ' to change the value held here. Only the setter can replace it.
                Return Me.codeField
            End Get
            Set(ByVal value As String)
                ' Stored exactly as given, with no trimming. " FOB " keeps its spaces in the
                ' written attribute. An empty string writes Code="", while Nothing leaves the
                ' attribute out entirely.
                Me.codeField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as text and not checked, so a non-numeric year is written unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Year() As String
            Get
                Return Me.yearField
            End Get
            Set(ByVal value As String)
                Me.yearField = value
            End Set
        End Property

        ''' <summary>
        ''' When reading, DeliveryPoint is matched case-sensitively, so input that spells it
        ''' deliverypoint is ignored and the property stays Nothing. The serializer raises no
        ''' exception for an attribute it does not recognise.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property DeliveryPoint() As String
            Get
                Return Me.deliveryPointField
            End Get
            Set(ByVal value As String)
                ' Any text is accepted, including quotes or ampersands. The serializer escapes
                ' these when writing and restores them when reading, so the round trip returns the
                ' same string.
                Me.deliveryPointField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Cross-references between delivery notes, purchase orders and invoices, all as attributes of
    ''' one element. Every date here is plain text that the serializer neither parses nor formats.
    ''' The format is whatever the caller assigned, and a malformed date is not rejected by this
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CReferenceERP

        ''' <summary>
        ''' DNRef, DNRefDate and DNRefACK are three unrelated fields. Setting the reference requires
        ''' neither the date nor the ACK value, and either of those can be set without the
        ''' reference, which writes a date or ACK attribute with no DNRef beside it.
        ''' </summary>
        Private dNRefField As String

        ''' <summary>
        ''' Separate from supplierPORefField. Both can hold values at once, and they are then
        ''' written as two distinct attributes, PORef and SupplierPORef, on the same element.
        ''' </summary>
        Private pORefField As String

        Private invoiceRefField As String

        Private dNRefDateField As String

        Private pORefDateField As String

        Private invoiceRefDateField As String

        ''' <summary>
        ''' InvoiceNCF has no paired date or ACK field, unlike InvoiceRef, so nothing in this class
        ''' ties it to a particular invoice reference.
        ''' </summary>
        Private invoiceNCFField As String

        ''' <summary>
        ''' Any string is accepted. The class defines no set of allowed acknowledgement values for
        ''' invoices or delivery notes.
        ''' </summary>
        Private invoiceRefACKField As String

        Private dNRefACKField As String

        Private supplierPORefField As String

        ''' <summary>
        ''' Last of eleven fields. Each maps one-to-one to an attribute named after its property, so
        ''' this element carries at most eleven attributes from this class and has no child
        ''' elements.
        ''' </summary>
        Private supplierPORefDateField As String

        ''' <summary>
        ''' No underscore continues this attribute line. Implicit line continuation after an
        ''' attribute still applies it to the property on the next line, so this style and the
        ''' underscore style used elsewhere in the file behave the same.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property DNRef() As String
            Get
                Return Me.dNRefField
            End Get
            Set(value As String)
                ' Setting the value back to Nothing removes the DNRef attribute from the next
                ' serialization. Setting it to an empty string instead keeps an empty DNRef
                ' attribute.
                Me.dNRefField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property PORef() As String
            Get
                Return Me.pORefField
            End Get
            Set(value As String)
                Me.pORefField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property InvoiceRef() As String
            Get
                Return Me.invoiceRefField
            End Get
            Set(value As String)
                Me.invoiceRefField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property DNRefDate() As String
            Get
                Return Me.dNRefDateField
            End Get
            Set(value As String)
                Me.dNRefDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property PORefDate() As String
            Get
                Return Me.pORefDateField
            End Get
            Set(value As String)
                Me.pORefDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property InvoiceRefDate() As String
            Get
                Return Me.invoiceRefDateField
            End Get
            Set(value As String)
                Me.invoiceRefDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property InvoiceNCF() As String
            Get
                Return Me.invoiceNCFField
            End Get
            Set(value As String)
                Me.invoiceNCFField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property InvoiceRefACK() As String
            Get
                Return Me.invoiceRefACKField
            End Get
            Set(value As String)
                Me.invoiceRefACKField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property DNRefACK() As String
            Get
                Return Me.dNRefACKField
            End Get
            Set(value As String)
                Me.dNRefACKField = value
            End Set
        End Property

        ''' <summary>
        ''' SupplierPORef is not derived from PORef or copied into it. Any mapping between the two
        ''' is left to whoever fills the object.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SupplierPORef() As String
            Get
                Return Me.supplierPORefField
            End Get
            Set(value As String)
                Me.supplierPORefField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SupplierPORefDate() As String
            Get
                Return Me.supplierPORefDateField
            End Get
            Set(value As String)
                Me.supplierPORefDateField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Receipt data for a delivered document. DeliveryDate and DeliveryTime are separate strings,
    ''' so nothing here keeps them consistent or combines them into one moment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CSysReceiptERP

        ''' <summary>
        ''' RecDoc and DocRef are independent strings. Nothing links one to the other or requires
        ''' either before the receipt is written.
        ''' </summary>
        Private recDocField As String

        Private docRefField As String

        ''' <summary>
        ''' SenderID, RecID and SysRecipientID are kept apart. The class never compares them and
        ''' never uses one as a fallback when another is Nothing.
        ''' </summary>
        Private senderIDField As String

        Private recIDField As String

        ''' <summary>
        ''' TID is taken as given. This class places no format or length rule on it.
        ''' </summary>
        Private tIDField As String

        Private deliveryDateField As String

        ''' <summary>
        ''' A time such as "14:30" is written verbatim. Because the property is a string, no time
        ''' zone, culture or seconds are added.
        ''' </summary>
        Private deliveryTimeField As String

        Private sysRecipientIDField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property RecDoc() As String
            Get
                Return Me.recDocField
            End Get
            Set(value As String)
                Me.recDocField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property DocRef() As String
            Get
                Return Me.docRefField
            End Get
            Set(value As String)
                Me.docRefField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SenderID() As String
            Get
                Return Me.senderIDField
            End Get
            Set(value As String)
                Me.senderIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property RecID() As String
            Get
                Return Me.recIDField
            End Get
            Set(value As String)
                Me.recIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property TID() As String
            Get
                Return Me.tIDField
            End Get
            Set(value As String)
                Me.tIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property DeliveryDate() As String
            Get
                Return Me.deliveryDateField
            End Get
            Set(value As String)
                Me.deliveryDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property DeliveryTime() As String
            Get
                Return Me.deliveryTimeField
            End Get
            Set(value As String)
                Me.deliveryTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Reading input that has no SysRecipientID attribute leaves this Nothing rather than an
        ''' empty string, so comparisons against it have to allow for Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SysRecipientID() As String
            Get
                Return Me.sysRecipientIDField
            End Get
            Set(value As String)
                Me.sysRecipientIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Acknowledgement of a purchase order. Several party identifiers sit side by side and none is
    ''' required by this class. Any left as Nothing simply does not appear in the output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CPOACKERP

        ''' <summary>
        ''' CustomerSupplierID here shares only its name with CustomerSupplierID in CSupplierERP.
        ''' The two classes store separate values, and filling one does not fill the other.
        ''' </summary>
        Private supplierIDField As String

        Private customerSupplierIDField As String

        ''' <summary>
        ''' CIF is one more identifier among the party attributes. No format or uniqueness check
        ''' applies to it.
        ''' </summary>
        Private cIFField As String

        ''' <summary>
        ''' Each class that has a PORef keeps its own field. Setting CReferenceERP.PORef does not
        ''' fill this one.
        ''' </summary>
        Private pORefField As String

        Private supplierClientIDField As String

        Private supplierCustomerIDField As String

        Private customerIDField As String

        Private customerSecondaryIDField As String

        ''' <summary>
        ''' ACK and Comment are independent, so a Comment attribute is written even when ACK is
        ''' Nothing.
        ''' </summary>
        Private aCKField As String

        ''' <summary>
        ''' This Comment is a plain string attribute. However long the comment is, it goes into a
        ''' single attribute value of the acknowledgement element.
        ''' </summary>
        Private commentField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SupplierID() As String
            Get
                Return Me.supplierIDField
            End Get
            Set(value As String)
                Me.supplierIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CustomerSupplierID() As String
            Get
                Return Me.customerSupplierIDField
            End Get
            Set(value As String)
                Me.customerSupplierIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CIF() As String
            Get
                Return Me.cIFField
            End Get
            Set(value As String)
                Me.cIFField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property PORef() As String
            Get
                Return Me.pORefField
            End Get
            Set(value As String)
                Me.pORefField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SupplierClientID() As String
            Get
                Return Me.supplierClientIDField
            End Get
            Set(value As String)
                Me.supplierClientIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SupplierCustomerID() As String
            Get
                Return Me.supplierCustomerIDField
            End Get
            Set(value As String)
                Me.supplierCustomerIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CustomerID() As String
            Get
                Return Me.customerIDField
            End Get
            Set(value As String)
                Me.customerIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CustomerSecondaryID() As String
            Get
                Return Me.customerSecondaryIDField
            End Get
            Set(value As String)
                Me.customerSecondaryIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and written verbatim; this class places no limit on which acknowledgement values
        ''' are accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property ACK() As String
            Get
                Return Me.aCKField
            End Get
            Set(value As String)
                ' Case is kept as set, so "ok" and "OK" are written as two different values and
                ' read back unchanged.
                Me.aCKField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set(value As String)
                Me.commentField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' One passenger. Serialization forms are mixed here: Leader is an attribute, while FirstName,
    ''' LastName and Title have no XmlAttribute and become child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CPaxERP

        ''' <summary>
        ''' For these three child elements, an empty string and Nothing differ. Nothing leaves the
        ''' element out, while an empty string writes an empty FirstName element that reads back as
        ''' an empty string.
        ''' </summary>
        Private firstNameField As String

        Private lastNameField As String

        Private titleField As String

        ''' <summary>
        ''' Leader is a string, not a Boolean. Whatever text the caller sets, such as "true" or "1",
        ''' is written as is, and the class does not define which values count.
        ''' </summary>
        Private leaderField As String

        ''' <summary>
        ''' With no XmlAttribute this becomes a child element named FirstName. Child elements are
        ''' written in declaration order, so reordering FirstName, LastName and Title changes the
        ''' element order in the XML.
        ''' </summary>
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set(value As String)
                Me.firstNameField = value
            End Set
        End Property

        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set(value As String)
                Me.lastNameField = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set(value As String)
                ' Setting Title to Nothing drops only the Title child element at the next write.
                ' FirstName and LastName are unaffected.
                Me.titleField = value
            End Set
        End Property

        ''' <summary>
        ''' Leader is the only attribute of the passenger element. Turning it into an element, or
        ''' the others into attributes, changes the shape the other side receives.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Leader() As String
            Get
                Return Me.leaderField
            End Get
            Set(ByVal value As String)
                Me.leaderField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Free-form key and value pair. Nothing prevents the same key from appearing twice in an array
    ''' of these. The serializer writes pairs in array order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CAdditionalInfoERP

        ''' <summary>
        ''' Key is not required. A pair whose Key is Nothing is written with only a Value attribute,
        ''' and reading it back gives a pair with Key Nothing.
        ''' </summary>
        Private keyField As String

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set(value As String)
                Me.keyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                ' Visual Basic names are case-insensitive, so the setter parameter value shares
                ' its name with the property Value. Inside the setter the parameter takes
                ' precedence, so this line stores the incoming string and does not call the
                ' property.
                Me.valueField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Document totals, all held as strings and written exactly as assigned. Decimal separator,
    ''' number of decimals and sign are the caller's choice. For example, 1234.5 turned into text
    ''' under a comma-decimal culture is sent as "1234,5". Nothing here checks that Total equals
    ''' SubTotal plus Tax.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CTotalSummaryERP

        ''' <summary>
        ''' GrossAmount, NetAmount and Discounts are independent. The class never computes NetAmount
        ''' from the other two or checks them against each other.
        ''' </summary>
        Private grossAmountField As String

        Private netAmountField As String

        ''' <summary>
        ''' The sign is whatever the caller wrote. A discount sent as "-5.00" and one sent as "5.00"
        ''' are both accepted and written unchanged.
        ''' </summary>
        Private discountsField As String

        Private subTotalField As String

        Private taxField As String

        ''' <summary>
        ''' Total has no default. If only SubTotal and Tax were set, the summary is written without
        ''' a Total attribute rather than with their sum.
        ''' </summary>
        Private totalField As String

        ''' <summary>
        ''' GreenDot is written only when set. The class gives it no default and no numeric check.
        ''' </summary>
        Private greenDotField As String
        Private totalToPayField As String
        Private prePaidField As String
        ''' <summary>
        ''' Tax and TaxInExchangeCurrency are separate strings. No exchange rate is stored or
        ''' applied here, so any conversion between them happens before assignment.
        ''' </summary>
        Private taxInExchangeCurrencyField As String

        ''' <summary>
        ''' All ten properties of this class are attributes, so the totals element has no child
        ''' elements and reordering these declarations does not change what the XML means.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property GrossAmount() As String
            Get
                Return Me.grossAmountField
            End Get
            Set(value As String)
                Me.grossAmountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property NetAmount() As String
            Get
                Return Me.netAmountField
            End Get
            Set(value As String)
                Me.netAmountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Discounts() As String
            Get
                Return Me.discountsField
            End Get
            Set(value As String)
                Me.discountsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SubTotal() As String
            Get
                Return Me.subTotalField
            End Get
            Set(value As String)
                Me.subTotalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Tax() As String
            Get
                Return Me.taxField
            End Get
            Set(value As String)
                Me.taxField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Total() As String
            Get
                Return Me.totalField
            End Get
            Set(value As String)
                Me.totalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property GreenDot() As String
            Get
                Return Me.greenDotField
            End Get
            Set(value As String)
                Me.greenDotField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TotalToPay() As String
            Get
                Return Me.totalToPayField
            End Get
            Set(value As String)
                Me.totalToPayField = value
            End Set
        End Property

        ''' <summary>
        ''' PrePaid, Total and TotalToPay are independent strings; no relation between them is
        ''' enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property PrePaid() As String
            Get
                Return Me.prePaidField
            End Get
            Set(value As String)
                Me.prePaidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TaxInExchangeCurrency() As String
            Get
                Return Me.taxInExchangeCurrencyField
            End Get
            Set(value As String)
                Me.taxInExchangeCurrencyField = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' One bank account, used as the item type of the TransferAccounts and DepositAccounts arrays
    ''' in CDueDateERP. All values are attributes and none is validated, so a SwiftCode or Account
    ''' of any length or content is written unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CBankAccountERP

        ''' <summary>
        ''' SwiftCode and Account are not checked against each other. An account missing either is
        ''' written with only the attributes that are set.
        ''' </summary>
        Private swiftCodeField As String

        Private accountField As String

        ''' <summary>
        ''' A plain attribute with no length limit in this class. A long comment goes into one
        ''' attribute value of the BankAccount element.
        ''' </summary>
        Private commentField As String

        Private bankKeyField As String

        Private bankKeyTypeField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SwiftCode() As String
            Get
                Return Me.swiftCodeField
            End Get
            Set(value As String)
                Me.swiftCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set(value As String)
                Me.accountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set(value As String)
                Me.commentField = value
            End Set
        End Property

        ''' <summary>
        ''' BankKey and BankKeyType are independent; setting one neither clears nor requires the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property BankKey() As String
            Get
                Return Me.bankKeyField
            End Get
            Set(value As String)
                Me.bankKeyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property BankKeyType() As String
            Get
                Return Me.bankKeyTypeField
            End Get
            Set(value As String)
                Me.bankKeyTypeField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Base for client, customer and supplier contact data. The XmlInclude attributes let
    ''' XmlSerializer accept these three derived types wherever ContactDataERP is declared, and the
    ''' output then carries an xsi:type naming the derived class. A new subclass needs its own
    ''' XmlInclude here. Without it, serializing that subclass through a ContactDataERP-typed member
    ''' throws InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Xml.Serialization.XmlInclude(GetType(CClientERP)), _
     System.Xml.Serialization.XmlInclude(GetType(CCustomerERP)), _
     System.Xml.Serialization.XmlInclude(GetType(CSupplierERP)), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class ContactDataERP

        ''' <summary>
        ''' The array is held by reference. The getter hands out this same array, so replacing an
        ''' element of the returned array changes what this object will serialize.
        ''' </summary>
        Private phoneNumbersField() As CPhoneNumberERP

        ''' <summary>
        ''' Stored on the base class, so one field serves whichever derived party is in use, and
        ''' binary serialization of a derived object includes it.
        ''' </summary>
        Private contactField As String

        ''' <summary>
        ''' Written as a PhoneNumbers wrapper element holding one PhoneNumber element per array
        ''' item. A Nothing array omits the wrapper, while an empty array writes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("PhoneNumber")> _
        Public Property PhoneNumbers() As CPhoneNumberERP()
            Get
                ' Returns the stored array itself, not a copy. After deserialization it is the
                ' array the serializer built and assigned through the setter.
                Return Me.phoneNumbersField
            End Get
            Set(value As CPhoneNumberERP())
                ' Keeps the caller's array reference. If the caller later swaps an element in that
                ' array, the change shows up in the next serialization without the setter being
                ' called again.
                Me.phoneNumbersField = value
            End Set
        End Property

        ''' <summary>
        ''' Inherited by every derived party, so Contact appears on the client, customer or supplier
        ''' element next to that class's own attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Contact() As String
            Get
                Return Me.contactField
            End Get
            Set(value As String)
                ' Setting Contact to Nothing removes only this attribute. The PhoneNumbers child
                ' and the derived class's attributes are unaffected.
                Me.contactField = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' Client party. It inherits PhoneNumbers and Contact from ContactDataERP, and XmlSerializer
    ''' writes base-class members before derived ones. The order of attributes carries no meaning in
    ''' XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CClientERP
        Inherits ContactDataERP

        ''' <summary>
        ''' ClientID and Client are separate attributes, and setting one does not fill the other.
        ''' Binary serialization stores these private fields by name, so renaming a field changes
        ''' that form even though the XML stays the same.
        ''' </summary>
        Private clientIDField As String
        ''' <summary>
        ''' SupplierClientID and SupplierCustomerID here are plain attributes with no link to the
        ''' same-named properties of CCustomerERP, CPOACKERP or CServiceDataERP.
        ''' </summary>
        Private supplierClientIDField As String
        Private supplierCustomerIDField As String
        ''' <summary>
        ''' Stored as given. The class applies no format check to CIF and does not trim it.
        ''' </summary>
        Private cIFField As String
        ''' <summary>
        ''' Company and Client are separate, so a client element may carry either, both or neither.
        ''' </summary>
        Private companyField As String
        Private addressField As String
        Private cityField As String
        ''' <summary>
        ''' PC is kept as text, so leading zeros in it survive both writing and reading.
        ''' </summary>
        Private pcField As String
        Private provinceField As String
        Private countryField As String
        ''' <summary>
        ''' Registry is a free-text attribute, and its content is not checked here.
        ''' </summary>
        Private registryField As String
        ''' <summary>
        ''' Email is not validated. Any text, including text without an at sign, is written as is.
        ''' </summary>
        Private emailField As String
        Private clientField As String
        ''' <summary>
        ''' Last of fourteen string fields. Together with the inherited Contact attribute and
        ''' PhoneNumbers child, they make up the whole client element.
        ''' </summary>
        Private countryTaxIDField As String

        ''' <summary>
        ''' Every property declared in this class is an attribute, so the only child element a
        ''' client element can have is the inherited PhoneNumbers wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set(value As String)
                Me.clientIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SupplierClientID() As String
            Get
                Return Me.supplierClientIDField
            End Get
            Set(value As String)
                Me.supplierClientIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SupplierCustomerID() As String
            Get
                Return Me.supplierCustomerIDField
            End Get
            Set(value As String)
                Me.supplierCustomerIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CIF() As String
            Get
                Return Me.cIFField
            End Get
            Set(value As String)
                Me.cIFField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set(value As String)
                Me.companyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set(value As String)
                Me.addressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(value As String)
                Me.cityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property PC() As String
            Get
                Return Me.pcField
            End Get
            Set(value As String)
                Me.pcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Province() As String
            Get
                Return Me.provinceField
            End Get
            Set(value As String)
                Me.provinceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Registry() As String
            Get
                Return Me.registryField
            End Get
            Set(value As String)
                Me.registryField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(value As String)
                Me.emailField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Client() As String
            Get
                Return Me.clientField
            End Get
            Set(value As String)
                Me.clientField = value
            End Set
        End Property

        ''' <summary>
        ''' CIF and CountryTaxID are separate attributes; nothing here derives one from the other or
        ''' requires both.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CountryTaxID() As String
            Get
                Return Me.countryTaxIDField
            End Get
            Set(value As String)
                Me.countryTaxIDField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Customer party. Unlike CClientERP and CSupplierERP it has no CIF, Company or Registry
    ''' attribute, so those values cannot be sent for a customer through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CCustomerERP
        Inherits ContactDataERP

        ''' <summary>
        ''' CustomerID and CustomerSecondaryID are independent. A secondary ID can be written
        ''' without a primary one.
        ''' </summary>
        Private customerIDField As String
        Private customerSecondaryIDField As String
        Private supplierClientIDField As String
        Private supplierCustomerIDField As String
        ''' <summary>
        ''' Customer is a separate attribute from CustomerID, and neither fills the other.
        ''' </summary>
        Private customerField As String
        Private addressField As String
        Private cityField As String
        ''' <summary>
        ''' As in CClientERP, PC is text, so leading zeros are kept.
        ''' </summary>
        Private pcField As String
        Private provinceField As String
        Private countryField As String
        ''' <summary>
        ''' Eleven string fields in all. With the inherited Contact and PhoneNumbers, they make up
        ''' the whole customer element.
        ''' </summary>
        Private emailField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CustomerID() As String
            Get
                Return Me.customerIDField
            End Get
            Set(value As String)
                Me.customerIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CustomerSecondaryID() As String
            Get
                Return Me.customerSecondaryIDField
            End Get
            Set(value As String)
                Me.customerSecondaryIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SupplierClientID() As String
            Get
                Return Me.supplierClientIDField
            End Get
            Set(value As String)
                Me.supplierClientIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SupplierCustomerID() As String
            Get
                Return Me.supplierCustomerIDField
            End Get
            Set(value As String)
                Me.supplierCustomerIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Customer() As String
            Get
                Return Me.customerField
            End Get
            Set(value As String)
                Me.customerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set(value As String)
                Me.addressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(value As String)
                Me.cityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property PC() As String
            Get
                Return Me.pcField
            End Get
            Set(value As String)
                Me.pcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Province() As String
            Get
                Return Me.provinceField
            End Get
            Set(value As String)
                Me.provinceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(value As String)
                Me.emailField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Supplier party, including legal form, share capital, commercial register and legal text.
    ''' Every value is a string written verbatim. ShareCapital in particular is not a number here,
    ''' so its formatting is set by whoever fills it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CSupplierERP
        Inherits ContactDataERP

        ''' <summary>
        ''' SupplierID, CustomerSupplierID and SysSupplierID are three independent identifiers. None
        ''' is derived from another, and the class requires none of them.
        ''' </summary>
        Private supplierIDField As String
        Private customerSupplierIDField As String
        Private cIFField As String
        Private companyField As String
        Private addressField As String
        Private cityField As String
        Private pcField As String
        Private provinceField As String
        Private countryField As String
        ''' <summary>
        ''' Registry and CommercialRegister are separate attributes that the class keeps apart.
        ''' Either may be set without the other.
        ''' </summary>
        Private registryField As String
        Private emailField As String
        ''' <summary>
        ''' Supplier is an attribute separate from SupplierID and Company. All three can carry
        ''' different text on the same element.
        ''' </summary>
        Private supplierField As String
        Private sysSupplierIDField As String
        Private legalFormField As String
        ''' <summary>
        ''' Kept as text, so "10.000,00" and "10000.00" are each written exactly as typed, and a
        ''' reader sees two different strings.
        ''' </summary>
        Private shareCapitalField As String
        Private commercialRegisterField As String
        ''' <summary>
        ''' LegalText goes into one attribute value however long it is. Quotes and ampersands in it
        ''' are escaped by the serializer rather than rejected.
        ''' </summary>
        Private legalTextField As String
        ''' <summary>
        ''' EconomicActivityCode is free text. No list of codes is checked here.
        ''' </summary>
        Private economicActivityCodeField As String
        ''' <summary>
        ''' Nineteen string fields in all. With the inherited members, a supplier element has
        ''' nineteen attributes of its own plus Contact and the PhoneNumbers child.
        ''' </summary>
        Private countryTaxIDField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SupplierID() As String
            Get
                Return Me.supplierIDField
            End Get
            Set(value As String)
                Me.supplierIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CustomerSupplierID() As String
            Get
                Return Me.customerSupplierIDField
            End Get
            Set(value As String)
                Me.customerSupplierIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CIF() As String
            Get
                Return Me.cIFField
            End Get
            Set(value As String)
                Me.cIFField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set(value As String)
                Me.companyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set(value As String)
                Me.addressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(value As String)
                Me.cityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property PC() As String
            Get
                Return Me.pcField
            End Get
            Set(value As String)
                Me.pcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Province() As String
            Get
                Return Me.provinceField
            End Get
            Set(value As String)
                Me.provinceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Registry() As String
            Get
                Return Me.registryField
            End Get
            Set(value As String)
                Me.registryField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(value As String)
                Me.emailField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Supplier() As String
            Get
                Return Me.supplierField
            End Get
            Set(value As String)
                Me.supplierField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SysSupplierID() As String
            Get
                Return Me.sysSupplierIDField
            End Get
            Set(value As String)
                Me.sysSupplierIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property LegalForm() As String
            Get
                Return Me.legalFormField
            End Get
            Set(value As String)
                Me.legalFormField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property ShareCapital() As String
            Get
                Return Me.shareCapitalField
            End Get
            Set(value As String)
                Me.shareCapitalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CommercialRegister() As String
            Get
                Return Me.commercialRegisterField
            End Get
            Set(value As String)
                Me.commercialRegisterField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property LegalText() As String
            Get
                Return Me.legalTextField
            End Get
            Set(value As String)
                Me.legalTextField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property EconomicActivityCode() As String
            Get
                Return Me.economicActivityCodeField
            End Get
            Set(value As String)
                Me.economicActivityCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CountryTaxID() As String
            Get
                Return Me.countryTaxIDField
            End Get
            Set(value As String)
                Me.countryTaxIDField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' One phone number with its type, both as attributes of a PhoneNumber element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CPhoneNumberERP

        Private typeField As EPhoneTypeERP

        Private numberField As String

        ''' <summary>
        ''' Bracketed because Type is a Visual Basic keyword; the XML attribute is plainly Type.
        ''' Being an enum, it is a value type, so the attribute is always written, with the default
        ''' member if never set. When reading, a value that matches no enum member makes
        ''' deserialization throw InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property [Type]() As EPhoneTypeERP
            Get
                Return Me.typeField
            End Get
            Set(value As EPhoneTypeERP)
                ' Any EPhoneTypeERP value can be stored, including an integer cast to the enum
                ' that matches no named member. XmlSerializer cannot write such a value and fails
                ' with InvalidOperationException at serialization time.
                Me.typeField = value
            End Set
        End Property

        ''' <summary>
        ''' Held as text, so leading zeros and a leading plus sign survive serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set(value As String)
                ' No normalisation is applied. Spaces, dashes or brackets typed into the number
                ' are kept exactly, so two spellings of one number are stored as different
                ' strings.
                Me.numberField = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' Travel or accommodation service data. Counts such as PaxNumber, AdultsNumber, KidsNumber,
    ''' JuniorsNumber and InfantsNumber are strings. Nothing here keeps them consistent with each
    ''' other or with the number of entries in PaxList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CServiceDataERP

        ''' <summary>
        ''' Remarks and PaxList are the only members without XmlAttribute, so they are this
        ''' element's only children, written Remarks first and PaxList second, following declaration
        ''' order.
        ''' </summary>
        Private remarksField() As CCommentERP

        ''' <summary>
        ''' Held by reference like the other arrays. The getter returns this array, not a copy.
        ''' </summary>
        Private paxListField() As CPaxERP

        ''' <summary>
        ''' SupplierClientID and ClientID are unrelated strings here. Neither is looked up from the
        ''' other.
        ''' </summary>
        Private supplierClientIDField As String

        Private clientIDField As String

        ''' <summary>
        ''' SupplierID, BumperSupplierID and ClientSupplierID are three separate attributes, and the
        ''' class requires none of them.
        ''' </summary>
        Private supplierIDField As String
        Private bumperSupplierIDField As String

        Private clientSupplierIDField As String

        ''' <summary>
        ''' SupplierName is separate from SupplierFiscalName further down. Both can be written with
        ''' different text on the same element.
        ''' </summary>
        Private supplierNameField As String

        Private paxField As String

        Private beginDateField As String

        Private endDateField As String

        ''' <summary>
        ''' Voucher is free text with no format or uniqueness check.
        ''' </summary>
        Private voucherField As String

        ''' <summary>
        ''' Text, not a number, so "03" is written with its leading zero and a non-numeric count is
        ''' not rejected.
        ''' </summary>
        Private paxNumberField As String

        ''' <summary>
        ''' PaxRef is independent of Pax and of PaxList. Setting it changes neither.
        ''' </summary>
        Private paxRefField As String

        Private adultsNumberField As String

        Private kidsNumberField As String

        Private juniorsNumberField As String

        ''' <summary>
        ''' PromoCode is passed through unchanged, and the class checks no list of codes.
        ''' </summary>
        Private promoCodeField As String

        ''' <summary>
        ''' RoomNumber and RoomCategory are independent attributes. A category can be sent without a
        ''' room number.
        ''' </summary>
        Private roomNumberField As String

        Private roomCategoryField As String

        ''' <summary>
        ''' ClientName, ClientCity, ClientPC and ClientAddress repeat client data as flat
        ''' attributes, with no link to any CClientERP instance.
        ''' </summary>
        Private clientNameField As String

        Private clientCityField As String

        Private clientPCField As String

        Private clientAddressField As String

        Private supplierCIFField As String

        Private supplierFiscalNameField As String

        Private supplierFiscalAddressField As String

        Private supplierFiscalCityField As String

        Private supplierFiscalPCField As String

        Private supplierFiscalProvinceField As String

        Private serviceTypeField As String

        ''' <summary>
        ''' SupplierAddress is separate from SupplierFiscalAddress. The class keeps both and
        ''' compares neither.
        ''' </summary>
        Private supplierAddressField As String

        ''' <summary>
        ''' BoardType is free text with no allowed set of values.
        ''' </summary>
        Private boardTypeField As String

        ''' <summary>
        ''' Declared after the other counts, but as an attribute its position has no effect on what
        ''' the XML means.
        ''' </summary>
        Private infantsNumberField As String

        ''' <summary>
        ''' BuildingID, the last attribute, is free text, and this class attaches no rule to it.
        ''' </summary>
        Private buildingIDField As String

        ''' <summary>
        ''' A Remarks wrapper with one Remark element per item; a Nothing array omits the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Remark")> _
        Public Property Remarks() As CCommentERP()
            Get
                ' After a read, this holds the array the serializer assigned, or Nothing when the
                ' input had no Remarks element.
                Return Me.remarksField
            End Get
            Set(value As CCommentERP())
                Me.remarksField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same Pax item name as CBookingInfoERP.PaxList, so both lists share one inner
        ''' shape. The PaxList element and the Pax attribute of this element have different names
        ''' and do not collide.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Pax")> _
        Public Property PaxList() As CPaxERP()
            Get
                ' Hands out the stored array, so code that edits entries through this getter
                ' changes the passenger list that will be written.
                Return Me.paxListField
            End Get
            Set(value As CPaxERP())
                Me.paxListField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SupplierClientID() As String
            Get
                Return Me.supplierClientIDField
            End Get
            Set(value As String)
                Me.supplierClientIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set(value As String)
                Me.clientIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SupplierID() As String
            Get
                Return Me.supplierIDField
            End Get
            Set(value As String)
                Me.supplierIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property BumperSupplierID() As String
            Get
                Return Me.bumperSupplierIDField
            End Get
            Set(value As String)
                Me.bumperSupplierIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ClientSupplierID() As String
            Get
                Return Me.clientSupplierIDField
            End Get
            Set(value As String)
                Me.clientSupplierIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SupplierName() As String
            Get
                Return Me.supplierNameField
            End Get
            Set(value As String)
                Me.supplierNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Free text independent of PaxList; setting one does not update the other.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Pax() As String
            Get
                Return Me.paxField
            End Get
            Set(value As String)
                Me.paxField = value
            End Set
        End Property

        ''' <summary>
        ''' Begin and end dates are unparsed strings; nothing checks that EndDate is not before
        ''' BeginDate.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property BeginDate() As String
            Get
                Return Me.beginDateField
            End Get
            Set(value As String)
                Me.beginDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set(value As String)
                Me.endDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Voucher() As String
            Get
                Return Me.voucherField
            End Get
            Set(value As String)
                Me.voucherField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property PaxNumber() As String
            Get
                Return Me.paxNumberField
            End Get
            Set(value As String)
                Me.paxNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property PaxRef() As String
            Get
                Return Me.paxRefField
            End Get
            Set(value As String)
                Me.paxRefField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property AdultsNumber() As String
            Get
                Return Me.adultsNumberField
            End Get
            Set(value As String)
                Me.adultsNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property KidsNumber() As String
            Get
                Return Me.kidsNumberField
            End Get
            Set(value As String)
                Me.kidsNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property JuniorsNumber() As String
            Get
                Return Me.juniorsNumberField
            End Get
            Set(value As String)
                Me.juniorsNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property PromoCode() As String
            Get
                Return Me.promoCodeField
            End Get
            Set(value As String)
                Me.promoCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property RoomNumber() As String
            Get
                Return Me.roomNumberField
            End Get
            Set(value As String)
                Me.roomNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property RoomCategory() As String
            Get
                Return Me.roomCategoryField
            End Get
            Set(value As String)
                Me.roomCategoryField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ClientName() As String
            Get
                Return Me.clientNameField
            End Get
            Set(value As String)
                Me.clientNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ClientCity() As String
            Get
                Return Me.clientCityField
            End Get
            Set(value As String)
                Me.clientCityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ClientPC() As String
            Get
                Return Me.clientPCField
            End Get
            Set(value As String)
                Me.clientPCField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ClientAddress() As String
            Get
                Return Me.clientAddressField
            End Get
            Set(value As String)
                Me.clientAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' The supplier's fiscal identity is repeated here as flat attributes. This class neither
        ''' copies these values from CSupplierERP nor compares them with it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SupplierCIF() As String
            Get
                Return Me.supplierCIFField
            End Get
            Set(value As String)
                Me.supplierCIFField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SupplierFiscalName() As String
            Get
                Return Me.supplierFiscalNameField
            End Get
            Set(value As String)
                Me.supplierFiscalNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SupplierFiscalAddress() As String
            Get
                Return Me.supplierFiscalAddressField
            End Get
            Set(value As String)
                Me.supplierFiscalAddressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SupplierFiscalCity() As String
            Get
                Return Me.supplierFiscalCityField
            End Get
            Set(value As String)
                Me.supplierFiscalCityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SupplierFiscalPC() As String
            Get
                Return Me.supplierFiscalPCField
            End Get
            Set(value As String)
                Me.supplierFiscalPCField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SupplierFiscalProvince() As String
            Get
                Return Me.supplierFiscalProvinceField
            End Get
            Set(value As String)
                Me.supplierFiscalProvinceField = value
            End Set
        End Property

        ''' <summary>
        ''' Free text; this class defines no set of allowed service types.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ServiceType() As String
            Get
                Return Me.serviceTypeField
            End Get
            Set(value As String)
                Me.serviceTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SupplierAddress() As String
            Get
                Return Me.supplierAddressField
            End Get
            Set(value As String)
                Me.supplierAddressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property BoardType() As String
            Get
                Return Me.boardTypeField
            End Get
            Set(value As String)
                Me.boardTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property InfantsNumber() As String
            Get
                Return Me.infantsNumberField
            End Get
            Set(value As String)
                Me.infantsNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property BuildingID() As String
            Get
                Return Me.buildingIDField
            End Get
            Set(value As String)
                Me.buildingIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One product line. Qty, UP and Total are strings and no arithmetic happens here, so Total is
    ''' not checked against Qty times UP. For example, Qty "2" and UP "10.50" are sent with whatever
    ''' Total the caller set, whether "21.00" or not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CProductDetailERP

        ''' <summary>
        ''' The only member without XmlAttribute, so AdditionalInfos is the sole child element of a
        ''' product line.
        ''' </summary>
        Private additionalInfosField() As CAdditionalInfoERP

        ''' <summary>
        ''' Item is free text. No lookup or format check happens here.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Qty is text, so "1.5" and "1,5" are both accepted. The decimal separator depends on
        ''' whoever filled the line.
        ''' </summary>
        Private qtyField As String

        ''' <summary>
        ''' UP as text keeps whatever precision was assigned, so "10.5" and "10.50" produce
        ''' different attribute values.
        ''' </summary>
        Private upField As String

        Private totalField As String

        Private descriptionField As String

        ''' <summary>
        ''' These per-line dates are separate from the service-level dates in CServiceDataERP.
        ''' Nothing copies or compares them.
        ''' </summary>
        Private beginDateField As String

        Private endDateField As String

        ''' <summary>
        ''' An AdditionalInfos wrapper with one AdditionalInfo element per pair. Nothing omits it,
        ''' while an empty array writes an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("AdditionalInfo")> _
        Public Property AdditionalInfos() As CAdditionalInfoERP()
            Get
                Return Me.additionalInfosField
            End Get
            Set(value As CAdditionalInfoERP())
                Me.additionalInfosField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(value As String)
                Me.itemField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Qty() As String
            Get
                Return Me.qtyField
            End Get
            Set(value As String)
                Me.qtyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property UP() As String
            Get
                Return Me.upField
            End Get
            Set(value As String)
                Me.upField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Total() As String
            Get
                Return Me.totalField
            End Get
            Set(value As String)
                Me.totalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property BeginDate() As String
            Get
                Return Me.beginDateField
            End Get
            Set(value As String)
                Me.beginDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set(value As String)
                Me.endDateField = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' Attachment carried inline. Data is an XML attribute, so the whole content sits in one
    ''' attribute value. Binary content has to be turned into text by the caller. The serializer
    ''' escapes quotes, ampersands and angle brackets in the value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CAttachmentERP

        ''' <summary>
        ''' FileName is written as given. Path separators, and characters not allowed in file names,
        ''' are not removed.
        ''' </summary>
        Private fileNameField As String

        ''' <summary>
        ''' Holds the whole attachment as one string, so a large file becomes one large attribute
        ''' value that is held fully in memory when writing and when reading.
        ''' </summary>
        Private dataField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set(value As String)
                Me.fileNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Data() As String
            Get
                Return Me.dataField
            End Get
            Set(value As String)
                Me.dataField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' A user's first and last name as two attributes of one element. Either part left Nothing is
    ''' omitted, and the class neither joins nor checks them. DebuggerStepThrough makes the debugger
    ''' step over these accessors, and DesignerCategory("code") makes Visual Studio open the file in
    ''' the code editor rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CUserERP

        ''' <summary>
        ''' Unlike CPaxERP.FirstName, which is a child element, this FirstName is an attribute, so
        ''' the two types produce different XML shapes for a name.
        ''' </summary>
        Private firstNameField As String

        Private lastNameField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set(value As String)
                Me.firstNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set(value As String)
                Me.lastNameField = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' Legal properties of the document: certificate number, software name and hash values. Nothing
    ''' in this class computes or checks the hashes; they are written exactly as assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CLegalProperties_POR

        ''' <summary>
        ''' CertificateNumber is free text with no format check.
        ''' </summary>
        Private certificateNumberField As String

        Private softwareNameField As String

        ''' <summary>
        ''' Hash and HashSummary are independent. Setting Hash leaves HashSummary untouched, and the
        ''' reverse.
        ''' </summary>
        Private hashField As String

        Private hashSummaryField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property CertificateNumber() As String
            Get
                Return Me.certificateNumberField
            End Get
            Set(value As String)
                Me.certificateNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SoftwareName() As String
            Get
                Return Me.softwareNameField
            End Get
            Set(value As String)
                Me.softwareNameField = value
            End Set
        End Property

        ''' <summary>
        ''' A hash held as text goes out character for character as assigned. Whether it is hex,
        ''' Base64 or something else is decided by whoever sets it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Hash() As String
            Get
                Return Me.hashField
            End Get
            Set(value As String)
                Me.hashField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property HashSummary() As String
            Get
                Return Me.hashSummaryField
            End Get
            Set(value As String)
                Me.hashSummaryField = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' Booking data: the requesting party and the passenger list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CBookingInfoERP

        ''' <summary>
        ''' Declared before PaxList, so the Requester child element comes before PaxList in the XML.
        ''' </summary>
        Private requesterField As CMessageAgentERP

        ''' <summary>
        ''' Assigning one array to both this and a CServiceDataERP.PaxList shares the same CPaxERP
        ''' objects, so an edit made through one shows in the other.
        ''' </summary>
        Private paxListField() As CPaxERP

        ''' <summary>
        ''' Has no XmlAttribute, so it becomes a child element named Requester carrying the agent's
        ''' attributes. Nothing omits the element.
        ''' </summary>
        Public Property Requester() As CMessageAgentERP
            Get
                ' Returns the same agent object that was set, so changes made through this
                ' reference affect what the booking writes.
                Return Me.requesterField
            End Get
            Set(ByVal value As CMessageAgentERP)
                Me.requesterField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Pax")> _
        Public Property PaxList() As CPaxERP()
            Get
                Return Me.paxListField
            End Get
            Set(ByVal value As CPaxERP())
                Me.paxListField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Party taking part in a message. Rol is the XML attribute name exactly as spelled, so
    ''' renaming the property changes the wire format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CMessageAgentERP

        ''' <summary>
        ''' Eleven string fields, each written as an attribute named after its property. None has a
        ''' default.
        ''' </summary>
        Private primaryCodeField As String

        Private secondaryCodeField As String

        ''' <summary>
        ''' Any text is accepted. The class defines no allowed values for Rol.
        ''' </summary>
        Private rolField As String

        Private cIFField As String

        Private companyField As String

        ''' <summary>
        ''' Name is separate from Company, and either or both can be set.
        ''' </summary>
        Private nameField As String

        Private addressField As String

        Private cityField As String

        ''' <summary>
        ''' PC is kept as text, so leading zeros survive.
        ''' </summary>
        Private pcField As String

        Private provinceField As String

        Private countryField As String

        ''' <summary>
        ''' PrimaryCode and SecondaryCode are independent; neither is required by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property PrimaryCode() As String
            Get
                Return Me.primaryCodeField
            End Get
            Set(ByVal value As String)
                Me.primaryCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecondaryCode() As String
            Get
                Return Me.secondaryCodeField
            End Get
            Set(ByVal value As String)
                Me.secondaryCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Rol() As String
            Get
                Return Me.rolField
            End Get
            Set(ByVal value As String)
                Me.rolField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property CIF() As String
            Get
                Return Me.cIFField
            End Get
            Set(ByVal value As String)
                Me.cIFField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set(ByVal value As String)
                Me.companyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set(ByVal value As String)
                Me.addressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(ByVal value As String)
                Me.cityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property PC() As String
            Get
                Return Me.pcField
            End Get
            Set(ByVal value As String)
                Me.pcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Province() As String
            Get
                Return Me.provinceField
            End Get
            Set(ByVal value As String)
                Me.provinceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(ByVal value As String)
                Me.countryField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One payment due date with its amount and where to pay. It carries both account arrays and
    ''' single-account attributes (TransferAccount, DepositAccount, SwiftCode, Account, Bankname).
    ''' The class keeps no link between the two forms.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     Serializable(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CDueDateERP

        ''' <summary>
        ''' The three arrays are the only child elements, written TransferAccounts, DepositAccounts,
        ''' AdditionalInfos in declaration order. Everything else is an attribute.
        ''' </summary>
        Private transferAccountsField() As CBankAccountERP

        ''' <summary>
        ''' Held separately from transferAccountsField. One CBankAccountERP object can sit in both
        ''' arrays, and it is then written twice, once under each wrapper, and read back as two
        ''' separate objects.
        ''' </summary>
        Private depositAccountsField() As CBankAccountERP

        ''' <summary>
        ''' Uses the same AdditionalInfo item name as CProductDetailERP.AdditionalInfos, so both
        ''' share one key and value pair shape.
        ''' </summary>
        Private additionalInfosField() As CAdditionalInfoERP

        ''' <summary>
        ''' Kept as text, and the class does not check that it holds a date.
        ''' </summary>
        Private dateField As String

        ''' <summary>
        ''' Written verbatim, so "100" and "100.00" are different attribute values even though they
        ''' state the same amount.
        ''' </summary>
        Private amountField As String

        ''' <summary>
        ''' PaymentID is free text with no uniqueness check across due dates.
        ''' </summary>
        Private paymentIDField As String

        Private descriptionField As String

        Private transferAccountField As String

        Private depositAccountField As String

        ''' <summary>
        ''' These single SwiftCode and Account attributes sit on the due date itself. They are
        ''' separate from the SwiftCode and Account attributes of each CBankAccountERP item in the
        ''' arrays.
        ''' </summary>
        Private swiftCodeField As String

        Private accountField As String

        Private banknameField As String

        ''' <summary>
        ''' Both arrays use BankAccount as the item name but have different wrapper elements.
        ''' Readers tell transfer from deposit accounts by the wrapper, not by the item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("BankAccount")> _
        Public Property TransferAccounts() As CBankAccountERP()
            Get
                Return Me.transferAccountsField
            End Get
            Set(value As CBankAccountERP())
                Me.transferAccountsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("BankAccount")> _
        Public Property DepositAccounts() As CBankAccountERP()
            Get
                Return Me.depositAccountsField
            End Get
            Set(value As CBankAccountERP())
                Me.depositAccountsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("AdditionalInfo")> _
        Public Property AdditionalInfos() As CAdditionalInfoERP()
            Get
                Return Me.additionalInfosField
            End Get
            Set(value As CAdditionalInfoERP())
                Me.additionalInfosField = value
            End Set
        End Property

        ''' <summary>
        ''' Bracketed because Date is a Visual Basic keyword; the XML attribute is plainly Date. It
        ''' is a string, not a Date value, so no date formatting or culture is applied.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property [Date]() As String
            Get
                Return Me.dateField
            End Get
            Set(value As String)
                Me.dateField = value
            End Set
        End Property

        ''' <summary>
        ''' Written verbatim; nothing here compares the amounts of several due dates with any
        ''' document total.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Amount() As String
            Get
                Return Me.amountField
            End Get
            Set(value As String)
                Me.amountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property PaymentID() As String
            Get
                Return Me.paymentIDField
            End Get
            Set(value As String)
                Me.paymentIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' The singular TransferAccount attribute and the TransferAccounts element have different
        ''' names, so both can appear in the same XML.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TransferAccount() As String
            Get
                Return Me.transferAccountField
            End Get
            Set(value As String)
                Me.transferAccountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property DepositAccount() As String
            Get
                Return Me.depositAccountField
            End Get
            Set(value As String)
                Me.depositAccountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SwiftCode() As String
            Get
                Return Me.swiftCodeField
            End Get
            Set(value As String)
                Me.swiftCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set(value As String)
                Me.accountField = value
            End Set
        End Property

        ''' <summary>
        ''' The lowercase n in Bankname is kept in the XML attribute name, and matching is
        ''' case-sensitive.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Bankname() As String
            Get
                Return Me.banknameField
            End Get
            Set(value As String)
                Me.banknameField = value
            End Set
        End Property

    End Class

End Namespace
