' Models one record from the response to an issued-invoice ledger query.
' RegistroRespuestaConsultaEmitidasType groups the invoice identifier, the invoice data, the
' presentation data and the status, and it points to DatosDescuadreContraparteType, which holds
' the counterparty's mismatch totals. When reading a response, XmlSerializer fills only the
' members whose elements are present, so a missing part stays Nothing and consumers must check for
' it. Setters store the value and then raise PropertyChanged under the property's own name.
Namespace SuministroFactEmitidas
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/e" & _
    "s/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")> _
Partial Public Class RegistroRespuestaConsultaEmitidasType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Identifies which issued invoice this record answers for; its type is separate from the
    ''' filter identifiers used in the query request.
    ''' </summary>
    Private iDFacturaField As IDFacturaExpedidaType

    Private datosFacturaEmitidaField As FacturaRespuestaExpedidaType

    Private datosPresentacionField As DatosPresentacion2Type

    Private estadoFacturaField As EstadoFacturaType

    ''' <summary>
    ''' Stays Nothing when the response carries no DatosDescuadreContraparte element, so callers
    ''' must test it before reading any totals.
    ''' </summary>
    Private datosDescuadreContraparteField As DatosDescuadreContraparteType

    ''' <summary>
    ''' Orders 0 through 4 fix the element sequence that the serializer expects when reading and
    ''' produces when writing. Reordering them breaks matching against response XML that follows the
    ''' schema order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property IDFactura() As IDFacturaExpedidaType
        Get
            Return Me.iDFacturaField
        End Get
        Set(ByVal value As IDFacturaExpedidaType)
            Me.iDFacturaField = value
            Me.RaisePropertyChanged("IDFactura")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property DatosFacturaEmitida() As FacturaRespuestaExpedidaType
        Get
            Return Me.datosFacturaEmitidaField
        End Get
        Set(ByVal value As FacturaRespuestaExpedidaType)
            Me.datosFacturaEmitidaField = value
            Me.RaisePropertyChanged("DatosFacturaEmitida")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property DatosPresentacion() As DatosPresentacion2Type
        Get
            Return Me.datosPresentacionField
        End Get
        Set(ByVal value As DatosPresentacion2Type)
            Me.datosPresentacionField = value
            Me.RaisePropertyChanged("DatosPresentacion")
        End Set
    End Property

    ''' <summary>
    ''' The invoice status comes after the presentation data (Order 2) and before the counterparty
    ''' mismatch block (Order 4).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property EstadoFactura() As EstadoFacturaType
        Get
            Return Me.estadoFacturaField
        End Get
        Set(ByVal value As EstadoFacturaType)
            Me.estadoFacturaField = value
            Me.RaisePropertyChanged("EstadoFactura")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property DatosDescuadreContraparte() As DatosDescuadreContraparteType
        Get
            Return Me.datosDescuadreContraparteField
        End Get
        Set(ByVal value As DatosDescuadreContraparteType)
            Me.datosDescuadreContraparteField = value
            Me.RaisePropertyChanged("DatosDescuadreContraparte")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/e" & _
    "s/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")> _
Partial Public Class DatosDescuadreContraparteType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' All five totals are kept as raw text from the response and are not converted. Comparing them
    ''' without parsing compares strings: for example, "100.5" sorts before "99" because "1" comes
    ''' before "9".
    ''' </summary>
    Private sumBaseImponibleISPField As String

    Private sumBaseImponibleField As String

    Private sumCuotaField As String

    Private sumCuotaRecargoEquivalenciaField As String

    Private importeTotalField As String

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property SumBaseImponibleISP() As String
        Get
            Return Me.sumBaseImponibleISPField
        End Get
        Set(ByVal value As String)
            Me.sumBaseImponibleISPField = value
            Me.RaisePropertyChanged("SumBaseImponibleISP")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property SumBaseImponible() As String
        Get
            Return Me.sumBaseImponibleField
        End Get
        Set(ByVal value As String)
            Me.sumBaseImponibleField = value
            Me.RaisePropertyChanged("SumBaseImponible")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property SumCuota() As String
        Get
            Return Me.sumCuotaField
        End Get
        Set(ByVal value As String)
            Me.sumCuotaField = value
            Me.RaisePropertyChanged("SumCuota")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property SumCuotaRecargoEquivalencia() As String
        Get
            Return Me.sumCuotaRecargoEquivalenciaField
        End Get
        Set(ByVal value As String)
            Me.sumCuotaRecargoEquivalenciaField = value
            Me.RaisePropertyChanged("SumCuotaRecargoEquivalencia")
        End Set
    End Property

    ''' <summary>
    ''' ImporteTotal is the last element (Order 4), after the tax and equivalence-surcharge sums.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property ImporteTotal() As String
        Get
            Return Me.importeTotalField
        End Get
        Set(ByVal value As String)
            Me.importeTotalField = value
            Me.RaisePropertyChanged("ImporteTotal")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Declared Protected, so other partial or derived code for this class can raise the same
    ''' notifications.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


End Namespace
