' These classes map an XML schema of cancellation records onto objects for
' System.Xml.Serialization.XmlSerializer. They come in pairs. A container class holds a List of
' item objects, and the serializer writes those items as repeated child elements directly under
' the container's element. An item class holds one identifier object whose type is declared
' elsewhere in the namespace. A caller builds a container, assigns its list, adds items and sets
' each item's identifier, then serializes; reading a document follows the same path in reverse. No
' accessor validates, copies or defaults anything, so every field starts as Nothing and keeps
' whatever reference was last assigned.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace LROE_1_X
    ''' <summary>
    ''' Serializable only matters to runtime formatters, which would then also need every referenced
    ''' item and identifier type to be serializable. XmlSerializer ignores this attribute.
    ''' DebuggerStepThrough makes step-into skip these trivial accessors, and
    ''' DesignerCategory("code") opens the file in the code view.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesIngresosSinSGType
        ''' <summary>
        ''' The list has no initializer and no constructor assigns it, so a new instance returns
        ''' Nothing here. Callers must assign a List before calling Add, or they get a
        ''' NullReferenceException.
        ''' </summary>
        Private _ingreso As List(Of AnulacionIngresoSinSGType)
        ''' <summary>
        ''' The element name is given explicitly, so renaming the property does not change the XML.
        ''' Each list entry becomes its own Ingreso element with no wrapper, so a list of three
        ''' items writes three sibling Ingreso elements. Unqualified form puts them in no namespace,
        ''' and documents must keep them unprefixed to be read back into this list.
        ''' </summary>
        <XmlElement("Ingreso", Form:=XmlSchemaForm.Unqualified)>
        Public Property Ingreso() As List(Of AnulacionIngresoSinSGType)
            Get
                Return Me._ingreso
            End Get
            Set
                ' The setter keeps the caller's own list reference, so items added to that list
                ' later still appear when the container is serialized. Assigning Nothing or an
                ' empty list writes no Ingreso elements at all, and the output cannot tell the two
                ' cases apart.
                Me._ingreso = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item classes carry XmlType but no XmlRoot, so the shown code places them only as entries
    ''' inside a container's list. This one wraps a single IDFacturaType.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionIngresoSinSGType
        ''' <summary>
        ''' Starts as Nothing like every field here. If it is left unset, the serializer skips the
        ''' child and the Ingreso element is written empty.
        ''' </summary>
        Private _iDIngreso As IDFacturaType
        ''' <summary>
        ''' No element name is given, so the element is named after the property. Renaming IDIngreso
        ''' therefore renames the XML element and stops existing documents from filling this field.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDIngreso() As IDFacturaType
            Get
                Return Me._iDIngreso
            End Get
            Set
                Me._iDIngreso = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same container shape as AnulacionesIngresosSinSGType, and it also names its entries Ingreso.
    ''' The entry name alone does not tell the two containers apart; the type passed to the
    ''' serializer decides which item class is built.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesIngresosSinFacturaType
        ''' <summary>
        ''' Like the other container lists, this one is Nothing until assigned, so a freshly created
        ''' container cannot take items directly.
        ''' </summary>
        Private _ingreso As List(Of AnulacionIngresoSinFacturaType)
        <XmlElement("Ingreso", Form:=XmlSchemaForm.Unqualified)>
        Public Property Ingreso() As List(Of AnulacionIngresoSinFacturaType)
            Get
                Return Me._ingreso
            End Get
            Set
                Me._ingreso = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionIngresoSinFacturaType
        ''' <summary>
        ''' The only difference from AnulacionIngresoSinSGType is the identifier type,
        ''' IDIngresoSinFacturaType instead of IDFacturaType. Both classes still write the element
        ''' as IDIngreso.
        ''' </summary>
        Private _iDIngreso As IDIngresoSinFacturaType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDIngreso() As IDIngresoSinFacturaType
            Get
                Return Me._iDIngreso
            End Get
            Set
                Me._iDIngreso = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Expense-side counterpart of the income containers. Its entries are written as repeated Gasto
    ''' elements, so two items give two sibling Gasto elements.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesGastosConFacturaType
        ''' <summary>
        ''' Holds AnulacionGastoConFacturaType entries. A caller must assign a list before adding to
        ''' it.
        ''' </summary>
        Private _gasto As List(Of AnulacionGastoConFacturaType)
        <XmlElement("Gasto", Form:=XmlSchemaForm.Unqualified)>
        Public Property Gasto() As List(Of AnulacionGastoConFacturaType)
            Get
                Return Me._gasto
            End Get
            Set
                Me._gasto = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionGastoConFacturaType
        ''' <summary>
        ''' Unlike the income item, this wraps an IDFacturaConEmisorType. The serialized child is
        ''' IDGasto rather than IDIngreso.
        ''' </summary>
        Private _iDGasto As IDFacturaConEmisorType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDGasto() As IDFacturaConEmisorType
            Get
                Return Me._iDGasto
            End Get
            Set
                ' Stores the reference as given. Changes made to the identifier object after
                ' assignment are visible at serialization time.
                Me._iDGasto = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Also uses the entry name Gasto, like AnulacionesGastosConFacturaType. Which of the two is
    ''' meant comes from the container type the caller serializes or deserializes.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesGastosSinFacturaType
        Private _gasto As List(Of AnulacionGastoSinFacturaType)
        <XmlElement("Gasto", Form:=XmlSchemaForm.Unqualified)>
        Public Property Gasto() As List(Of AnulacionGastoSinFacturaType)
            Get
                Return Me._gasto
            End Get
            Set
                Me._gasto = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionGastoSinFacturaType
        ''' <summary>
        ''' Wraps IDGastoSinFacturaType. Apart from that, the shape matches
        ''' AnulacionGastoConFacturaType, including the IDGasto element name.
        ''' </summary>
        Private _iDGasto As IDGastoSinFacturaType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDGasto() As IDGastoSinFacturaType
            Get
                Return Me._iDGasto
            End Get
            Set
                Me._iDGasto = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Container whose list entries are written as repeated Bien elements in no namespace.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesBienesType
        ''' <summary>
        ''' Nothing until assigned. Serializing while it is still Nothing produces a root element
        ''' with no Bien children.
        ''' </summary>
        Private _bien As List(Of AnulacionBienType)
        <XmlElement("Bien", Form:=XmlSchemaForm.Unqualified)>
        Public Property Bien() As List(Of AnulacionBienType)
            Get
                Return Me._bien
            End Get
            Set
                Me._bien = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionBienType
        ''' <summary>
        ''' Holds one IDBienInversionModelo140Type, written as the unqualified element IDBien.
        ''' </summary>
        Private _iDBien As IDBienInversionModelo140Type
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDBien() As IDBienInversionModelo140Type
            Get
                Return Me._iDBien
            End Get
            Set
                Me._iDBien = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesTransferenciasPericialesOtrosPFType
        ''' <summary>
        ''' The list entries are written as TransferenciaPericialOtro elements. That is the explicit
        ''' element name, not derived from the item class name, so renaming either the property or
        ''' the class leaves the XML unchanged.
        ''' </summary>
        Private _transferenciaPericialOtro As List(Of AnulacionTransferenciaPericialOtroType)
        <XmlElement("TransferenciaPericialOtro", Form:=XmlSchemaForm.Unqualified)>
        Public Property TransferenciaPericialOtro() As List(Of AnulacionTransferenciaPericialOtroType)
            Get
                Return Me._transferenciaPericialOtro
            End Get
            Set
                Me._transferenciaPericialOtro = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionTransferenciaPericialOtroType
        ''' <summary>
        ''' Wraps IDTransferenciaPericialOtroType. Here the element name is taken from the property,
        ''' so unlike the list entry name above, this one changes if the property is renamed.
        ''' </summary>
        Private _iDTransferenciaPericialOtro As IDTransferenciaPericialOtroType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDTransferenciaPericialOtro() As IDTransferenciaPericialOtroType
            Get
                Return Me._iDTransferenciaPericialOtro
            End Get
            Set
                Me._iDTransferenciaPericialOtro = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesVentasBienesEnConsignaPFType
        ''' <summary>
        ''' Container for VentaEnConsigna entries, following the same list-of-items pattern as the
        ''' containers above.
        ''' </summary>
        Private _ventaEnConsigna As List(Of AnulacionVentaEnConsignaType)
        <XmlElement("VentaEnConsigna", Form:=XmlSchemaForm.Unqualified)>
        Public Property VentaEnConsigna() As List(Of AnulacionVentaEnConsignaType)
            Get
                Return Me._ventaEnConsigna
            End Get
            Set
                Me._ventaEnConsigna = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionVentaEnConsignaType
        ''' <summary>
        ''' Holds one IDVentaEnConsignaType under an unqualified IDVentaEnConsigna element.
        ''' </summary>
        Private _iDVentaEnConsigna As IDVentaEnConsignaType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDVentaEnConsigna() As IDVentaEnConsignaType
            Get
                Return Me._iDVentaEnConsigna
            End Get
            Set
                Me._iDVentaEnConsigna = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesCriterioCajaCobrosPFType
        ''' <summary>
        ''' Collection side for Cobro entries. It pairs with AnulacionesCriterioCajaPagosPFType
        ''' below, which has the same shape but Pago entries.
        ''' </summary>
        Private _cobro As List(Of AnulacionCriterioCajaCobroPFType)
        <XmlElement("Cobro", Form:=XmlSchemaForm.Unqualified)>
        Public Property Cobro() As List(Of AnulacionCriterioCajaCobroPFType)
            Get
                Return Me._cobro
            End Get
            Set
                Me._cobro = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionCriterioCajaCobroPFType
        ''' <summary>
        ''' Wraps IDCriterioCajaCobroPFType as the element IDCobro.
        ''' </summary>
        Private _iDCobro As IDCriterioCajaCobroPFType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDCobro() As IDCriterioCajaCobroPFType
            Get
                Return Me._iDCobro
            End Get
            Set
                Me._iDCobro = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesCriterioCajaPagosPFType
        ''' <summary>
        ''' Container for Pago entries. Each list item becomes one sibling Pago element under the
        ''' root.
        ''' </summary>
        Private _pago As List(Of AnulacionCriterioCajaPagoPFType)
        <XmlElement("Pago", Form:=XmlSchemaForm.Unqualified)>
        Public Property Pago() As List(Of AnulacionCriterioCajaPagoPFType)
            Get
                Return Me._pago
            End Get
            Set
                Me._pago = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionCriterioCajaPagoPFType
        ''' <summary>
        ''' Wraps IDCriterioCajaPagoPFType as the element IDPago. It is distinct from the cobro
        ''' identifier type even though the two classes have the same structure.
        ''' </summary>
        Private _iDPago As IDCriterioCajaPagoPFType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDPago() As IDCriterioCajaPagoPFType
            Get
                Return Me._iDPago
            End Get
            Set
                Me._iDPago = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesVariacionesExistenciasType
        ''' <summary>
        ''' The element name VariacionExistencias is the same word for the list entry and the item,
        ''' so the entry element and the IDVariacionExistencias child are easy to confuse when
        ''' reading documents.
        ''' </summary>
        Private _variacionExistencias As List(Of AnulacionVariacionExistenciasType)
        <XmlElement("VariacionExistencias", Form:=XmlSchemaForm.Unqualified)>
        Public Property VariacionExistencias() As List(Of AnulacionVariacionExistenciasType)
            Get
                Return Me._variacionExistencias
            End Get
            Set
                Me._variacionExistencias = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionVariacionExistenciasType
        ''' <summary>
        ''' Holds one IDVariacionExistenciasType. Leaving it Nothing yields an empty
        ''' VariacionExistencias entry.
        ''' </summary>
        Private _iDVariacionExistencias As IDVariacionExistenciasType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDVariacionExistencias() As IDVariacionExistenciasType
            Get
                Return Me._iDVariacionExistencias
            End Get
            Set
                Me._iDVariacionExistencias = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesArrendamientosLocalesNegociosType
        ''' <summary>
        ''' Container for ArrendamientoLocalNegocio entries, serialized as repeated unqualified
        ''' elements with no wrapper.
        ''' </summary>
        Private _arrendamientoLocalNegocio As List(Of AnulacionArrendamientoLocalNegocioType)
        <XmlElement("ArrendamientoLocalNegocio", Form:=XmlSchemaForm.Unqualified)>
        Public Property ArrendamientoLocalNegocio() As List(Of AnulacionArrendamientoLocalNegocioType)
            Get
                Return Me._arrendamientoLocalNegocio
            End Get
            Set
                Me._arrendamientoLocalNegocio = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionArrendamientoLocalNegocioType
        ''' <summary>
        ''' Wraps IDArrendamientoLocalNegocioType under an element named after the property.
        ''' </summary>
        Private _iDArrendamientoLocalNegocio As IDArrendamientoLocalNegocioType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDArrendamientoLocalNegocio() As IDArrendamientoLocalNegocioType
            Get
                Return Me._iDArrendamientoLocalNegocio
            End Get
            Set
                Me._iDArrendamientoLocalNegocio = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesTransmisionesInmueblesType
        ''' <summary>
        ''' Container for TransmisionInmueble entries. As with the other containers, a Nothing list
        ''' and an empty list serialize the same way.
        ''' </summary>
        Private _transmisionInmueble As List(Of AnulacionTransmisionInmuebleType)
        <XmlElement("TransmisionInmueble", Form:=XmlSchemaForm.Unqualified)>
        Public Property TransmisionInmueble() As List(Of AnulacionTransmisionInmuebleType)
            Get
                Return Me._transmisionInmueble
            End Get
            Set
                Me._transmisionInmueble = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionTransmisionInmuebleType
        ''' <summary>
        ''' Holds one IDTransmisionInmuebleType as the IDTransmisionInmueble element.
        ''' </summary>
        Private _iDTransmisionInmueble As IDTransmisionInmuebleType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDTransmisionInmueble() As IDTransmisionInmuebleType
            Get
                Return Me._iDTransmisionInmueble
            End Get
            Set
                Me._iDTransmisionInmueble = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesImportesPercibidosMetalicoPFType
        ''' <summary>
        ''' Container for ImportePercibidoMetalico entries, following the same list-of-items pattern
        ''' as the containers above.
        ''' </summary>
        Private _importePercibidoMetalico As List(Of AnulacionImportePercibidoMetalicoPFType)
        <XmlElement("ImportePercibidoMetalico", Form:=XmlSchemaForm.Unqualified)>
        Public Property ImportePercibidoMetalico() As List(Of AnulacionImportePercibidoMetalicoPFType)
            Get
                Return Me._importePercibidoMetalico
            End Get
            Set
                Me._importePercibidoMetalico = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionImportePercibidoMetalicoPFType
        ''' <summary>
        ''' Wraps IDImportePercibidoMetalicoPFType under the element IDImportePercibidoMetalico.
        ''' </summary>
        Private _iDImportePercibidoMetalico As IDImportePercibidoMetalicoPFType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDImportePercibidoMetalico() As IDImportePercibidoMetalicoPFType
            Get
                Return Me._iDImportePercibidoMetalico
            End Get
            Set
                Me._iDImportePercibidoMetalico = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesAgrupacionesAltaType
        ''' <summary>
        ''' Container for AgrupacionAlta entries. Its sibling AnulacionesAgrupacionesBajaType below
        ''' uses the same identifier type.
        ''' </summary>
        Private _agrupacionAlta As List(Of AnulacionAgrupacionAltaType)
        <XmlElement("AgrupacionAlta", Form:=XmlSchemaForm.Unqualified)>
        Public Property AgrupacionAlta() As List(Of AnulacionAgrupacionAltaType)
            Get
                Return Me._agrupacionAlta
            End Get
            Set
                Me._agrupacionAlta = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionAgrupacionAltaType
        ''' <summary>
        ''' Uses IDAgrupacionType, which AnulacionAgrupacionBajaType also uses. Only the element
        ''' name IDAgrupacionAlta separates the two at the XML level.
        ''' </summary>
        Private _iDAgrupacionAlta As IDAgrupacionType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDAgrupacionAlta() As IDAgrupacionType
            Get
                Return Me._iDAgrupacionAlta
            End Get
            Set
                Me._iDAgrupacionAlta = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesAgrupacionesBajaType
        ''' <summary>
        ''' Container for AgrupacionBaja entries, parallel to the alta container above.
        ''' </summary>
        Private _agrupacionBaja As List(Of AnulacionAgrupacionBajaType)
        <XmlElement("AgrupacionBaja", Form:=XmlSchemaForm.Unqualified)>
        Public Property AgrupacionBaja() As List(Of AnulacionAgrupacionBajaType)
            Get
                Return Me._agrupacionBaja
            End Get
            Set
                Me._agrupacionBaja = Value
            End Set
        End Property
    End Class

    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")> Public Class AnulacionAgrupacionBajaType
        ''' <summary>
        ''' Same IDAgrupacionType as the alta item. Code that receives a bare IDAgrupacionType
        ''' cannot tell which record it came from without the enclosing item or container.
        ''' </summary>
        Private _iDAgrupacionBaja As IDAgrupacionType
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IDAgrupacionBaja() As IDAgrupacionType
            Get
                Return Me._iDAgrupacionBaja
            End Get
            Set
                Me._iDAgrupacionBaja = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' All the attributes sit on one line here, but they have the same effect as the separate
    ''' attribute lines on the classes above. Its entries are written as repeated FacturaEmitida
    ''' elements.
    ''' </summary>
    <Serializable, GeneratedCode("System.Xml", "4.8.4084.0"), DebuggerStepThrough, DesignerCategory("code"), XmlType([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), XmlRoot([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)> Public Class AnulacionesFacturasEmitidasSinSGType
        ''' <summary>
        ''' Nothing until assigned, like the other lists. It holds AnulacionFacturaEmitidaSinSGType
        ''' items, which need their own XmlType mapping for the serializer to build this class.
        ''' </summary>
        Private _facturaEmitida As List(Of AnulacionFacturaEmitidaSinSGType)
        <XmlElement("FacturaEmitida", Form:=XmlSchemaForm.Unqualified)>
        Public Property FacturaEmitida As List(Of AnulacionFacturaEmitidaSinSGType)
            Get
                Return Me._facturaEmitida
            End Get
            Set
                Me._facturaEmitida = Value
            End Set
        End Property
    End Class

End Namespace
