' Maps the v1.2 invoice XML in the urn:ticketbai:emision namespace onto classes that XmlSerializer
' reads and writes. TicketBai is the root element and holds the header, subjects, invoice and
' fingerprint parts. The other classes are nested element types reached through those properties,
' such as the breakdowns by operation type, the VAT rows and the previous-invoice chaining data.
' Every class is a plain holder of private fields behind get/set properties with no checks, so
' validation, rounding and formatting must happen before values are set. Amounts, quantities and
' the chained date are strings, written exactly as given.
Option Strict On
Option Explicit On

Namespace ticketBai_v1_2

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:ticketbai:emision"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:ticketbai:emision", IsNullable:=false)>  _
Public Class TicketBai
    
    ''' <summary>
    ''' XmlSerializer writes the root's children in declaration order (Cabecera, Sujetos, Factura,
    ''' HuellaTBAI). Form Unqualified puts these children in no namespace, so only the root element
    ''' itself is in urn:ticketbai:emision.
    ''' </summary>
    Private _cabecera As Cabecera
    
    ''' <summary>
    ''' Setting these properties in a different order in code does not change output order, which
    ''' follows the declarations.
    ''' </summary>
    Private _sujetos As Sujetos
    
    Private _factura As Factura
    
    ''' <summary>
    ''' A part left as Nothing is left out of the output rather than written empty, because
    ''' XmlSerializer skips null reference-typed elements that are not marked nullable.
    ''' </summary>
    Private _huellaTBAI As HuellaTBAI
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Cabecera As Cabecera
        Get
            ' Returns the stored reference itself, so changes made through the returned object
            ' alter this document's header.
            Return Me._cabecera
        End Get
        Set
            Me._cabecera = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Sujetos As Sujetos
        Get
            Return Me._sujetos
        End Get
        Set
            Me._sujetos = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Factura As Factura
        Get
            Return Me._factura
        End Get
        Set
            Me._factura = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property HuellaTBAI As HuellaTBAI
        Get
            Return Me._huellaTBAI
        End Get
        Set
            Me._huellaTBAI = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class Cabecera
    
    ''' <summary>
    ''' The header's single element; anything else that belongs in the header has to be added as a
    ''' further property here.
    ''' </summary>
    Private _iDVersionTBAI As IDVersionTicketBaiType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property IDVersionTBAI As IDVersionTicketBaiType
        Get
            Return Me._iDVersionTBAI
        End Get
        Set
            Me._iDVersionTBAI = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class IDOtro
    
    ''' <summary>
    ''' Identifies a party by country, identifier type and free-text ID, written as CodigoPais,
    ''' IDType and ID in that order.
    ''' </summary>
    Private _codigoPais As CountryType2
    
    Private _iDType As IDTypeType
    
    ''' <summary>
    ''' ID is neither checked for length or format nor trimmed. XmlSerializer escapes characters
    ''' such as an ampersand, so the raw text can be stored.
    ''' </summary>
    Private _id As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CodigoPais As CountryType2
        Get
            Return Me._codigoPais
        End Get
        Set
            Me._codigoPais = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property IDType As IDTypeType
        Get
            Return Me._iDType
        End Get
        Set
            Me._iDType = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ID As String
        Get
            Return Me._id
        End Get
        Set
            Me._id = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class SoftwareFacturacionType
    
    ''' <summary>
    ''' Describes the invoicing software; these four values reach the XML only through
    ''' HuellaTBAI.Software, and each is omitted when left Nothing.
    ''' </summary>
    Private _licenciaTBAI As String
    
    Private _entidadDesarrolladora As EntidadDesarrolladoraType
    
    Private _nombre As String
    
    Private _version As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property LicenciaTBAI As String
        Get
            Return Me._licenciaTBAI
        End Get
        Set
            Me._licenciaTBAI = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property EntidadDesarrolladora As EntidadDesarrolladoraType
        Get
            Return Me._entidadDesarrolladora
        End Get
        Set
            Me._entidadDesarrolladora = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Nombre As String
        Get
            Return Me._nombre
        End Get
        Set
            Me._nombre = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Version As String
        Get
            Return Me._version
        End Get
        Set
            Me._version = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class EncadenamientoFacturaAnteriorType
    
    ''' <summary>
    ''' Four strings that point back to the prior invoice: series, number, issue date and that
    ''' invoice's signature value. Nothing here converts or reformats them, so the date layout and
    ''' the exact signature text written are whatever the caller assigned.
    ''' </summary>
    Private _serieFacturaAnterior As String
    
    Private _numFacturaAnterior As String
    
    Private _fechaExpedicionFacturaAnterior As String
    
    ''' <summary>
    ''' Written unchanged, so any trimming or re-encoding of the earlier signature value has to be
    ''' done before assignment.
    ''' </summary>
    Private _signatureValueFirmaFacturaAnterior As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property SerieFacturaAnterior As String
        Get
            Return Me._serieFacturaAnterior
        End Get
        Set
            Me._serieFacturaAnterior = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property NumFacturaAnterior As String
        Get
            Return Me._numFacturaAnterior
        End Get
        Set
            Me._numFacturaAnterior = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaExpedicionFacturaAnterior As String
        Get
            Return Me._fechaExpedicionFacturaAnterior
        End Get
        Set
            Me._fechaExpedicionFacturaAnterior = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property SignatureValueFirmaFacturaAnterior As String
        Get
            Return Me._signatureValueFirmaFacturaAnterior
        End Get
        Set
            Me._signatureValueFirmaFacturaAnterior = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class HuellaTBAI
    
    ''' <summary>
    ''' Fingerprint block: the chaining link, the software description and the device serial number.
    ''' If EncadenamientoFacturaAnterior stays Nothing, the whole chaining element is absent from
    ''' the output.
    ''' </summary>
    Private _encadenamientoFacturaAnterior As EncadenamientoFacturaAnteriorType
    
    Private _software As SoftwareFacturacionType
    
    ''' <summary>
    ''' Omitted when Nothing, like the other reference-typed members of this class.
    ''' </summary>
    Private _numSerieDispositivo As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property EncadenamientoFacturaAnterior As EncadenamientoFacturaAnteriorType
        Get
            Return Me._encadenamientoFacturaAnterior
        End Get
        Set
            Me._encadenamientoFacturaAnterior = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Software As SoftwareFacturacionType
        Get
            Return Me._software
        End Get
        Set
            Me._software = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property NumSerieDispositivo As String
        Get
            Return Me._numSerieDispositivo
        End Get
        Set
            Me._numSerieDispositivo = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class Entrega
    
    ''' <summary>
    ''' Sujeta holds one subject breakdown and NoSujeta a list; either can stay Nothing and is then
    ''' left out.
    ''' </summary>
    Private _sujeta As SujetaType
    
    ''' <summary>
    ''' Serialized as a NoSujeta wrapper with one DetalleNoSujeta child per item; two items give a
    ''' NoSujeta element containing two DetalleNoSujeta elements. With IsNullable False, Nothing
    ''' entries in the list are skipped. A non-null empty list still yields an empty wrapper, so
    ''' leave it Nothing when there are no entries.
    ''' </summary>
    Private _noSujeta As System.Collections.Generic.List(Of DetalleNoSujeta)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Sujeta As SujetaType
        Get
            Return Me._sujeta
        End Get
        Set
            Me._sujeta = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property NoSujeta As System.Collections.Generic.List(Of DetalleNoSujeta)
        Get
            ' Returns the stored list without ever creating one, so a list must be assigned before
            ' items are added, or the call fails on a null reference.
            Return Me._noSujeta
        End Get
        Set
            Me._noSujeta = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class DetalleExentaType
    
    ''' <summary>
    ''' Exempt entry: the exemption cause plus the taxable base as text. Nothing is parsed, so
    ''' "100,00" would be written with its comma just as "100.00" keeps its point.
    ''' </summary>
    Private _causaExencion As CausaExencionType
    
    Private _baseImponible As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CausaExencion As CausaExencionType
        Get
            Return Me._causaExencion
        End Get
        Set
            Me._causaExencion = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property BaseImponible As String
        Get
            Return Me._baseImponible
        End Get
        Set
            Me._baseImponible = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class DetalleNoExentaType
    
    ''' <summary>
    ''' Non-exempt breakdown: the kind of non-exempt operation and its VAT rows.
    ''' </summary>
    Private _tipoNoExenta As TipoOperacionSujetaNoExentaType
    
    ''' <summary>
    ''' The item name is set explicitly to DetalleIVA, so the XML reads DesgloseIVA wrapping
    ''' DetalleIVA elements even though the class is DetalleIVAType; renaming the class would not
    ''' change the output.
    ''' </summary>
    Private _desgloseIVA As System.Collections.Generic.List(Of DetalleIVAType)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TipoNoExenta As TipoOperacionSujetaNoExentaType
        Get
            Return Me._tipoNoExenta
        End Get
        Set
            Me._tipoNoExenta = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DetalleIVA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property DesgloseIVA As System.Collections.Generic.List(Of DetalleIVAType)
        Get
            ' Items appended to the returned list are written as DetalleIVA rows in the order they
            ' were added.
            Return Me._desgloseIVA
        End Get
        Set
            Me._desgloseIVA = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class DetalleIVAType
    
    ''' <summary>
    ''' One VAT row: base, rate, tax amount, equivalence surcharge rate and amount, and a yes/no
    ''' flag. The five figures are independent strings, so nothing checks that CuotaImpuesto matches
    ''' BaseImponible times TipoImpositivo. With base "100.00" and rate "21.00", the caller must
    ''' supply "21.00" itself.
    ''' </summary>
    Private _baseImponible As String
    
    Private _tipoImpositivo As String
    
    Private _cuotaImpuesto As String
    
    ''' <summary>
    ''' The two surcharge strings are omitted when left Nothing, so a row without a surcharge can
    ''' leave both unset.
    ''' </summary>
    Private _tipoRecargoEquivalencia As String
    
    Private _cuotaRecargoEquivalencia As String
    
    ''' <summary>
    ''' Typed as SiNoType rather than string, so only values of that type can be assigned.
    ''' </summary>
    Private _operacionEnRecargoDeEquivalenciaORegimenSimplificado As SiNoType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property BaseImponible As String
        Get
            Return Me._baseImponible
        End Get
        Set
            Me._baseImponible = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TipoImpositivo As String
        Get
            Return Me._tipoImpositivo
        End Get
        Set
            Me._tipoImpositivo = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaImpuesto As String
        Get
            Return Me._cuotaImpuesto
        End Get
        Set
            Me._cuotaImpuesto = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TipoRecargoEquivalencia As String
        Get
            Return Me._tipoRecargoEquivalencia
        End Get
        Set
            Me._tipoRecargoEquivalencia = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaRecargoEquivalencia As String
        Get
            Return Me._cuotaRecargoEquivalencia
        End Get
        Set
            Me._cuotaRecargoEquivalencia = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OperacionEnRecargoDeEquivalenciaORegimenSimplificado As SiNoType
        Get
            Return Me._operacionEnRecargoDeEquivalenciaORegimenSimplificado
        End Get
        Set
            Me._operacionEnRecargoDeEquivalenciaORegimenSimplificado = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class DetalleNoSujeta
    
    ''' <summary>
    ''' Non-subject entry: the cause and the amount as text, one per item of a NoSujeta list.
    ''' </summary>
    Private _causa As CausaNoSujetaType
    
    Private _importe As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Causa As CausaNoSujetaType
        Get
            Return Me._causa
        End Get
        Set
            Me._causa = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Importe As String
        Get
            Return Me._importe
        End Get
        Set
            Me._importe = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class PrestacionServicios
    
    ''' <summary>
    ''' Same shape as Entrega, a subject breakdown plus a list of non-subject entries, serialized
    ''' the same way under the PrestacionServicios element.
    ''' </summary>
    Private _sujeta As SujetaType
    
    Private _noSujeta As System.Collections.Generic.List(Of DetalleNoSujeta)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Sujeta As SujetaType
        Get
            Return Me._sujeta
        End Get
        Set
            Me._sujeta = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property NoSujeta As System.Collections.Generic.List(Of DetalleNoSujeta)
        Get
            Return Me._noSujeta
        End Get
        Set
            Me._noSujeta = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class DesgloseTipoOperacionType
    
    ''' <summary>
    ''' Splits the breakdown by operation kind. Services and deliveries each get their own element,
    ''' and either is omitted when left Nothing.
    ''' </summary>
    Private _prestacionServicios As PrestacionServicios
    
    Private _entrega As Entrega
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property PrestacionServicios As PrestacionServicios
        Get
            Return Me._prestacionServicios
        End Get
        Set
            Me._prestacionServicios = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Entrega As Entrega
        Get
            Return Me._entrega
        End Get
        Set
            Me._entrega = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class DesgloseFacturaType
    
    ''' <summary>
    ''' Same Sujeta-plus-NoSujeta layout as Entrega and PrestacionServicios. The three are separate
    ''' classes, though, so an instance of one cannot be assigned to a property typed as another.
    ''' </summary>
    Private _sujeta As SujetaType
    
    Private _noSujeta As System.Collections.Generic.List(Of DetalleNoSujeta)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Sujeta As SujetaType
        Get
            Return Me._sujeta
        End Get
        Set
            Me._sujeta = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property NoSujeta As System.Collections.Generic.List(Of DetalleNoSujeta)
        Get
            Return Me._noSujeta
        End Get
        Set
            Me._noSujeta = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class IDClaveType
    
    ''' <summary>
    ''' Wraps a single regime key element, ClaveRegimenIvaOpTrascendencia.
    ''' </summary>
    Private _claveRegimenIvaOpTrascendencia As IdOperacionesTrascendenciaTributariaType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ClaveRegimenIvaOpTrascendencia As IdOperacionesTrascendenciaTributariaType
        Get
            Return Me._claveRegimenIvaOpTrascendencia
        End Get
        Set
            Me._claveRegimenIvaOpTrascendencia = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class IDDetalleFacturaType
    
    ''' <summary>
    ''' One invoice line: description, quantity, unit amount, discount and total, all strings. Their
    ''' decimal places are whatever text the caller sets: a quantity of one and a half set as
    ''' "1.50000000" is written that way, while "1.5" stays "1.5". Nothing checks that the total
    ''' equals quantity times unit amount minus discount.
    ''' </summary>
    Private _descripcionDetalle As String
    
    Private _cantidad As String
    
    Private _importeUnitario As String
    
    Private _descuento As String
    
    ''' <summary>
    ''' Written last for each line, after Descuento, following declaration order.
    ''' </summary>
    Private _importeTotal As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DescripcionDetalle As String
        Get
            Return Me._descripcionDetalle
        End Get
        Set
            Me._descripcionDetalle = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Cantidad As String
        Get
            Return Me._cantidad
        End Get
        Set
            Me._cantidad = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteUnitario As String
        Get
            Return Me._importeUnitario
        End Get
        Set
            Me._importeUnitario = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Descuento As String
        Get
            Return Me._descuento
        End Get
        Set
            Me._descuento = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteTotal As String
        Get
            Return Me._importeTotal
        End Get
        Set
            Me._importeTotal = value
        End Set
    End Property
End Class
End Namespace
