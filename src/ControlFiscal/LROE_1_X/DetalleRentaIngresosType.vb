' Defines one row of income-tax detail that XmlSerializer maps to and from the schema's complex
' type. Besides the plain properties, it exposes ShouldSerialize methods that XmlSerializer finds
' by name and calls while writing, to decide whether each matching element goes out. The IRPF flag
' controls two dependent elements, and the activity territory is never written out.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Xml

Namespace LROE_1_X

    ''' <summary>
    ''' Detalle renta ingresos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), System.SerializableAttribute(), System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class DetalleRentaIngresosType

        Private _territorioAltaActividad As TerritorioAltaActividadEnum

        Private _epigrafe As String

        Private _numeroFijoOReferenciaCatastral As String

        ''' <summary>
        ''' This flag drives ShouldSerializeCausaIngresoIRPFDiferenteBaseImpoIVA and
        ''' ShouldSerializeImporteIngresoIRPF, so setting the cause or the amount has no effect on
        ''' the output unless the flag is S.
        ''' </summary>
        Private _ingresoAComputarIRPFDiferenteBaseImpoIVA As SiNoEnum

        Private _causaIngresoIRPFDiferenteBaseImpoIVA As CausaIngresoIRPFDiferenteBaseImpoIVAEnum

        ''' <summary>
        ''' The amount is kept as text and written exactly as given; no numeric parsing or
        ''' formatting happens in this class.
        ''' </summary>
        Private _importeIngresoIRPF As String

        Private _criterioCobrosYPagos As SiNoEnum

        ''' <summary>
        ''' XmlSerializer pairs this method with the property by the exact name after
        ''' "ShouldSerialize", so renaming either one without the other breaks the link and the
        ''' element is always written.
        ''' </summary>
        Public Function ShouldSerializeCausaIngresoIRPFDiferenteBaseImpoIVA() As Boolean
            Return Me.IngresoAComputarIRPFDiferenteBaseImpoIVA = SiNoEnum.S
        End Function
        ''' <summary>
        ''' Same rule as the cause: with the flag set to N and ImporteIngresoIRPF set to some
        ''' amount, the element is left out.
        ''' </summary>
        Public Function ShouldSerializeImporteIngresoIRPF() As Boolean
            Return Me.IngresoAComputarIRPFDiferenteBaseImpoIVA = SiNoEnum.S
        End Function

        ''' <summary>
        ''' Because this returns False whatever the value, TerritorioAltaActividad never appears in
        ''' serialized output; this affects writing only.
        ''' </summary>
        Public Function ShouldSerializeTerritorioAltaActividad() As Boolean
            Return False
        End Function

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property TerritorioAltaActividad() As TerritorioAltaActividadEnum
            Get
                Return Me._territorioAltaActividad
            End Get
            Set
                Me._territorioAltaActividad = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Epigrafe() As String
            Get
                Return Me._epigrafe
            End Get
            Set
                Me._epigrafe = Value
            End Set
        End Property


        ''' <summary>
        ''' Numero fijo por excepción O BIEN referencia catastral
        ''' </summary>
        ''' <returns></returns>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NumeroFijoOReferenciaCatastral() As String
            Get
                Return Me._numeroFijoOReferenciaCatastral
            End Get
            Set
                Me._numeroFijoOReferenciaCatastral = Value
            End Set
        End Property

        ''' <summary>
        ''' As an enum this property always holds a value, zero when it has never been set, and with
        ''' no ShouldSerialize method it is always written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IngresoAComputarIRPFDiferenteBaseImpoIVA() As SiNoEnum
            Get
                Return Me._ingresoAComputarIRPFDiferenteBaseImpoIVA
            End Get
            Set
                Me._ingresoAComputarIRPFDiferenteBaseImpoIVA = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CausaIngresoIRPFDiferenteBaseImpoIVA() As CausaIngresoIRPFDiferenteBaseImpoIVAEnum
            Get
                Return Me._causaIngresoIRPFDiferenteBaseImpoIVA
            End Get
            Set
                Me._causaIngresoIRPFDiferenteBaseImpoIVA = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ImporteIngresoIRPF() As String
            Get
                Return Me._importeIngresoIRPF
            End Get
            Set
                Me._importeIngresoIRPF = Value
            End Set
        End Property

        ''' <summary>
        ''' Always written, like the flag above, because no ShouldSerialize method controls it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CriterioCobrosYPagos() As SiNoEnum
            Get
                Return Me._criterioCobrosYPagos
            End Get
            Set
                Me._criterioCobrosYPagos = Value
            End Set
        End Property
    End Class

End Namespace
