Imports System
Imports System.Xml.Serialization

Namespace SuministroFactEmitidas
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicac"& _ 
        "iones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum IdOperacionesTrascendenciaTributariaType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("01")>  _
        Item01
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("02")>  _
        Item02
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("03")>  _
        Item03
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("04")>  _
        Item04
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("05")>  _
        Item05
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("06")>  _
        Item06
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("07")>  _
        Item07
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("08")>  _
        Item08
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("09")>  _
        Item09
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("10")>  _
        Item10
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("11")>  _
        Item11
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12")>  _
        Item12
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("13")>  _
        Item13
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("14")>  _
        Item14
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("15")>  _
        Item15
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("16")>  _
        Item16
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicac"& _ 
        "iones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum MedioPagoType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("01")>  _
        Item01
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("02")>  _
        Item02
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("03")>  _
        Item03
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("04")>  _
        Item04
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("05")>  _
        Item05
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicac"& _ 
        "iones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum PersonaFisicaJuridicaIDTypeType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("02")>  _
        Item02
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("03")>  _
        Item03
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("04")>  _
        Item04
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("05")>  _
        Item05
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("06")>  _
        Item06
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("07")>  _
        Item07
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicac"& _ 
        "iones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum SituacionInmuebleType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1")>  _
        Item1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("2")>  _
        Item2
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("3")>  _
        Item3
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("4")>  _
        Item4
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicac"& _ 
        "iones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum TipoPeriodoType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("01")>  _
        Item01
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("02")>  _
        Item02
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("03")>  _
        Item03
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("04")>  _
        Item04
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("05")>  _
        Item05
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("06")>  _
        Item06
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("07")>  _
        Item07
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("08")>  _
        Item08
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("09")>  _
        Item09
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("10")>  _
        Item10
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("11")>  _
        Item11
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12")>  _
        Item12
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("0A")>  _
        Item0A
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1T")>  _
        Item1T
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("2T")>  _
        Item2T
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("3T")>  _
        Item3T
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("4T")>  _
        Item4T
    End Enum
End Namespace

Namespace SuministroFactEmitidas
    
    ''' <summary>
    ''' Service contract for the five invoice operations. The client proxy sends each request object
    ''' as one SOAP message and returns the matching response object. Every operation has the same
    ''' attributes: XmlSerializer formatting, so the messages follow the XSD-typed classes and enums
    ''' such as the XmlEnum codes above; SupportFaults, so SOAP faults are read with that same
    ''' serializer; a ReplyAction of "*", which accepts any reply action; and the same ten known
    ''' types, so derived types can stand in for declared ones. ConfigurationName must match the
    ''' contract name on the client endpoint in configuration, or that endpoint is not found.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicac"& _ 
        "iones/es/aeat/ssii/fact/ws/SuministroFactEmitidas.wsdl", ConfigurationName:="SuministroFactEmitidas.siiSOAP")>  _
    Public Interface siiSOAP
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RegistroSiiImputacion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ConsultaInformacionCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FacturaRespuestaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ConsultaInformacion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RespuestaComunBajaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SuministroInformacionBaja)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RespuestaComunAltaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FacturaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RegistroSii)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SuministroInformacion))>  _
        Function SuministroLRFacturasEmitidas(ByVal request As SuministroLRFacturasEmitidasRequest) As SuministroLRFacturasEmitidasResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RegistroSiiImputacion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ConsultaInformacionCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FacturaRespuestaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ConsultaInformacion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RespuestaComunBajaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SuministroInformacionBaja)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RespuestaComunAltaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FacturaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RegistroSii)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SuministroInformacion))>  _
        Function AnulacionLRFacturasEmitidas(ByVal request As AnulacionLRFacturasEmitidasRequest) As AnulacionLRFacturasEmitidasResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RegistroSiiImputacion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ConsultaInformacionCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FacturaRespuestaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ConsultaInformacion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RespuestaComunBajaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SuministroInformacionBaja)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RespuestaComunAltaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FacturaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RegistroSii)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SuministroInformacion))>  _
        Function ConsultaLRFacturasEmitidas(ByVal request As ConsultaLRFacturasEmitidasRequest) As ConsultaLRFacturasEmitidasResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RegistroSiiImputacion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ConsultaInformacionCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FacturaRespuestaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ConsultaInformacion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RespuestaComunBajaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SuministroInformacionBaja)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RespuestaComunAltaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FacturaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RegistroSii)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SuministroInformacion))>  _
        Function ConsultaLRFactInformadasCliente(ByVal request As ConsultaLRFactInformadasClienteRequest) As ConsultaLRFactInformadasClienteResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RegistroSiiImputacion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ConsultaInformacionCliente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FacturaRespuestaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ConsultaInformacion)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RespuestaComunBajaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SuministroInformacionBaja)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RespuestaComunAltaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FacturaType)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RegistroSii)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SuministroInformacion))>  _
        Function ConsultaLRFactInformadasAgrupadasCliente(ByVal request As ConsultaLRFactInformadasAgrupadasClienteRequest) As ConsultaLRFactInformadasAgrupadasClienteResponse
    End Interface
End Namespace
