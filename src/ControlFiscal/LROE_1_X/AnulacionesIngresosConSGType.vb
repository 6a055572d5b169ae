Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Xml

Namespace LROE_1_X

    ''' <summary>
    ''' Anulaciones de los ingresos facturados por otros colaboradores o contribuyentes por cuenta de la persona contribuyente
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), System.SerializableAttribute(), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)>
    Public Class AnulacionesIngresosConSGType

        ''' <summary>
        ''' There is no initializer, so Ingreso stays Nothing until a list is assigned. While it is
        ''' Nothing, no Ingreso element is written.
        ''' </summary>
        Private _ingreso As System.Collections.Generic.List(Of AnulacionFacturaConSGType)

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Ingreso", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Ingreso() As System.Collections.Generic.List(Of AnulacionFacturaConSGType)
            Get
                ' The getter returns the stored list itself, so items added through it are
                ' serialized. Each item becomes its own Ingreso element, with no wrapper element
                ' around the list.
                Return Me._ingreso
            End Get
            Set
                Me._ingreso = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Anulación de una factura sin diferenciar la naturaleza del sujeto destinatario (Ingreso, Gasto o Factura Emitida a persona exenta, o empresario  o profesional no establecido en el Territorio Historico) tanto en factura completa como simplificada
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), System.SerializableAttribute(), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")>
    Public Class AnulacionFacturaConSGType

        ''' <summary>
        ''' The signed cancellation document travels as base64 text. Nothing leaves the element out.
        ''' </summary>
        Private _anulacionTicketBai() As Byte

        ''' <summary>
        ''' Es el documento en el que se recoge los datos relativos a la anulación de la factura, tras el proceso de firma, que ha de facilitarse a la Hacienda Foral, realizado a través de Internet.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1819")>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary")>
        Public Property AnulacionTicketBai() As Byte()
            Get
                Return Me._anulacionTicketBai
            End Get
            Set
                Me._anulacionTicketBai = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Anulaciones de Facturas Emitidas
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), System.SerializableAttribute(), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=True)>
    Public Class AnulacionesFacturasEmitidasConSGType

        ''' <summary>
        ''' This has the same shape as Ingreso: each item becomes a FacturaEmitida element with no
        ''' wrapper, and the list is Nothing until assigned.
        ''' </summary>
        Private _facturaEmitida As System.Collections.Generic.List(Of AnulacionFacturaConSGType)

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute("FacturaEmitida", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FacturaEmitida() As System.Collections.Generic.List(Of AnulacionFacturaConSGType)
            Get
                Return Me._facturaEmitida
            End Get
            Set
                Me._facturaEmitida = Value
            End Set
        End Property
    End Class

End Namespace
