''' <summary>
''' Exposes a document's values as the read-only overrides of SalesDocumentBase, each getter
''' returning one field of the InvoiceValues copy held in datosMod. Properties and fields are paired
''' in declaration order rather than by name, so a field's name does not describe what its property
''' reports: CustomerName, for instance, returns dniE. No getter validates or transforms data beyond
''' Visual Basic's implicit conversions, which apply where a property's type differs from its
''' field's.
''' </summary>
Public Class InvoiceRecord
    Inherits SalesDocumentBase

    ''' <summary>
    ''' Plain value bag read by the properties below; because a Structure is a value type, datosMod
    ''' holds its own copy of whatever is assigned to it.
    ''' </summary>
    Public Structure InvoiceValues
        Public casoBloqueado As Boolean
        Public pvp As Decimal
        Public casoXML As String
        Public dniE As String
        Public cifE As String
        Public nomE As String
        Public dirE As String
        Public cpE As String
        Public causa As String
        Public autoriza As String
        Public fecha As String
        Public numpedido As String
        Public linea As String
        Public nunits As Decimal
        Public taxcode As Integer
        Public itemcode As String
        Public itemdesc As String
        Public auxPrecio As String
        Public Phantom As String
        Public OfPVPAmount As String
        Public OfUnits As String
        Public Pack As String
    End Structure

    ''' <summary>
    ''' Single source for every property of the class; while it is unassigned, each getter returns
    ''' the structure default of False, 0 or Nothing.
    ''' </summary>
    Private datosMod As InvoiceValues

    Public Overrides ReadOnly Property IsRectified() As Boolean
        Get
            Return Me.datosMod.casoBloqueado
        End Get
    End Property

    Public Overrides ReadOnly Property BaseAmount() As Decimal
        Get
            Return Me.datosMod.pvp
        End Get
    End Property

    Public Overrides ReadOnly Property CustomerCode() As String
        Get
            Return Me.datosMod.casoXML
        End Get
    End Property

    Public Overrides ReadOnly Property CustomerName() As String
        Get
            Return Me.datosMod.dniE
        End Get
    End Property

    Public Overrides ReadOnly Property CustomerAddress() As String
        Get
            Return Me.datosMod.cifE
        End Get
    End Property

    Public Overrides ReadOnly Property CustomerPostalCode() As String
        Get
            Return Me.datosMod.nomE
        End Get
    End Property

    Public Overrides ReadOnly Property CustomerCity() As String
        Get
            Return Me.datosMod.dirE
        End Get
    End Property

    Public Overrides ReadOnly Property CustomerTaxId() As String
        Get
            Return Me.datosMod.cpE
        End Get
    End Property

    Public Overrides ReadOnly Property CustomerPhone() As String
        Get
            Return Me.datosMod.causa
        End Get
    End Property

    Public Overrides ReadOnly Property CustomerEmail() As String
        Get
            Return Me.datosMod.autoriza
        End Get
    End Property

    Public Overrides ReadOnly Property SeriesCode() As String
        Get
            Return Me.datosMod.fecha
        End Get
    End Property

    Public Overrides ReadOnly Property DocumentNumber() As String
        Get
            Return Me.datosMod.numpedido
        End Get
    End Property

    Public Overrides ReadOnly Property OperatorCode() As String
        Get
            Return Me.datosMod.linea
        End Get
    End Property

    Public Overrides ReadOnly Property PaymentMethod() As String
        Get
            ' nunits is a Decimal converted implicitly to String with the current culture, so 2.5
            ' may read as "2,5" where the culture uses a decimal comma.
            Return Me.datosMod.nunits
        End Get
    End Property

    Public Overrides ReadOnly Property DiscountRate() As Decimal
        Get
            ' The Integer widens to Decimal without loss, so a taxcode of 21 yields 21D.
            Return Me.datosMod.taxcode
        End Get
    End Property

    Public Overrides ReadOnly Property PaymentTermDays() As Integer
        Get
            ' itemcode is text converted implicitly to Integer: "30" yields 30, while non-numeric
            ' text such as "abc" throws InvalidCastException.
            Return Me.datosMod.itemcode
        End Get
    End Property

    Public Overrides ReadOnly Property TerminalId() As String
        Get
            Return datosMod.itemdesc
        End Get
    End Property

    Public Overrides ReadOnly Property ShiftCode() As String
        Get
            Return datosMod.auxPrecio
        End Get
    End Property

    Public Overrides ReadOnly Property StoreCode() As String
        Get
            Return datosMod.Phantom
        End Get
    End Property

    Public Overrides ReadOnly Property CashierName() As String
        Get
            Return datosMod.OfPVPAmount
        End Get
    End Property

    Public Overrides ReadOnly Property ReceiptText() As String
        Get
            Return datosMod.OfUnits
        End Get
    End Property

    Public Overrides ReadOnly Property ReferenceCode() As String
        Get
            Return datosMod.Pack
        End Get
    End Property

End Class
