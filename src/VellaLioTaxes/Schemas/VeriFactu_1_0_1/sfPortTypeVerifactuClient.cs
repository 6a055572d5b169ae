// The tax agency's VERI*FACTU web-service contract (SistemaFacturacion.wsdl: port types sfPortTypeVerifactu and
// sfPortTypePorRequerimiento, their messages) and the client of the first, which the engine (Schemas/VeriFactu)
// names but no file of Back end holds. Written from the published service description's names; only the members
// the callers use. The address of the service is the setting VELLALIO_VERIFACTU_URL (environment) where it is set.
namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System;
    using System.ServiceModel;
    using System.Threading.Tasks;

    /// <summary>
    /// Both contracts share the service description's namespace. Each ConfigurationName ties its
    /// interface to an endpoint entry of that name; the client below sets its binding and address
    /// in code instead.
    /// </summary>
    [ServiceContract(Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SistemaFacturacion.wsdl", ConfigurationName = "VellaLio.Taxes.Schemas.VeriFactu_1_0_1.sfPortTypeVerifactu")]
    public interface sfPortTypeVerifactu {
        /// <summary>
        /// An empty Action sends an empty SOAPAction, and ReplyAction "*" accepts a reply with any
        /// action. XmlSerializerFormat sends request and response bodies, and fault details,
        /// through XmlSerializer, so the Xml attributes of the schema classes shape what goes on
        /// the wire.
        /// </summary>
        [OperationContract(Action = "", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<RegFactuSistemaFacturacionResponse> RegFactuSistemaFacturacionAsync(RegFactuSistemaFacturacionRequest request);

        [OperationContract(Action = "", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<ConsultaFactuSistemaFacturacionResponse> ConsultaFactuSistemaFacturacionAsync(ConsultaFactuSistemaFacturacionRequest request);
    }

    [ServiceContract(Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SistemaFacturacion.wsdl", ConfigurationName = "VellaLio.Taxes.Schemas.VeriFactu_1_0_1.sfPortTypePorRequerimiento")]
    public interface sfPortTypePorRequerimiento {
        /// <summary>
        /// Declares only registration, with the same signature as in sfPortTypeVerifactu; no client
        /// class for this port type is built here.
        /// </summary>
        [OperationContract(Action = "", ReplyAction = "*")]
        [XmlSerializerFormat(SupportFaults = true)]
        Task<RegFactuSistemaFacturacionResponse> RegFactuSistemaFacturacionAsync(RegFactuSistemaFacturacionRequest request);
    }

    /// <summary>
    /// Unwrapped, so the single body member is written straight into the SOAP Body as an element
    /// named after the field, in the EsquemaNs.LR namespace. Renaming the field renames the
    /// element.
    /// </summary>
    [MessageContract(IsWrapped = false)]
    public class RegFactuSistemaFacturacionRequest {
        [MessageBodyMember(Namespace = EsquemaNs.LR, Order = 0)]
        public RegFactuSistemaFacturacion RegFactuSistemaFacturacion;
    }

    /// <summary>
    /// The reply is read the same way: the body element must carry this field's name in the
    /// EsquemaNs.RespSum namespace to map to it.
    /// </summary>
    [MessageContract(IsWrapped = false)]
    public class RegFactuSistemaFacturacionResponse {
        [MessageBodyMember(Namespace = EsquemaNs.RespSum, Order = 0)]
        public RespuestaRegFactuSistemaFacturacionType RespuestaRegFactuSistemaFacturacion;
    }

    [MessageContract(IsWrapped = false)]
    public class ConsultaFactuSistemaFacturacionRequest {
        [MessageBodyMember(Namespace = EsquemaNs.ConsLR, Order = 0)]
        public ConsultaFactuSistemaFacturacionType ConsultaFactuSistemaFacturacion;
    }

    [MessageContract(IsWrapped = false)]
    public class ConsultaFactuSistemaFacturacionResponse {
        [MessageBodyMember(Namespace = EsquemaNs.RespConsLR, Order = 0)]
        public RespuestaConsultaFactuSistemaFacturacionType RespuestaConsultaFactuSistemaFacturacion;
    }

    /// <summary>
    /// Construction runs GetEndpointAddress from the enum, then GetBinding from that address's
    /// scheme, and hands both to ClientBase. Each public overload wraps its argument in a request
    /// message and calls the explicit interface member, which forwards to the ClientBase channel.
    /// </summary>
    public class sfPortTypeVerifactuClient : ClientBase<sfPortTypeVerifactu>, sfPortTypeVerifactu {
        public sfPortTypeVerifactuClient(EndpointConfiguration endpointConfiguration) :
                this(GetEndpointAddress(endpointConfiguration)) {
            // The endpoint is named after the enum member, e.g. "SistemaVerifactu", even when
            // VELLALIO_VERIFACTU_URL overrides the address that member stands for.
            this.Endpoint.Name = endpointConfiguration.ToString();
        }

        private sfPortTypeVerifactuClient(EndpointAddress address) : base(GetBinding(address), address) {
        }

        /// <summary>
        /// This explicit implementation can be reached only through an sfPortTypeVerifactu
        /// reference, which is why the public overload below casts this.
        /// </summary>
        Task<RegFactuSistemaFacturacionResponse> sfPortTypeVerifactu.RegFactuSistemaFacturacionAsync(RegFactuSistemaFacturacionRequest request) {
            return base.Channel.RegFactuSistemaFacturacionAsync(request);
        }

        /// <summary>
        /// The cast selects the explicit member, because the class's own public method of this name
        /// takes a different parameter type.
        /// </summary>
        public Task<RegFactuSistemaFacturacionResponse> RegFactuSistemaFacturacionAsync(RegFactuSistemaFacturacion RegFactuSistemaFacturacion) {
            var inValue = new RegFactuSistemaFacturacionRequest { RegFactuSistemaFacturacion = RegFactuSistemaFacturacion };
            return ((sfPortTypeVerifactu)this).RegFactuSistemaFacturacionAsync(inValue);
        }

        Task<ConsultaFactuSistemaFacturacionResponse> sfPortTypeVerifactu.ConsultaFactuSistemaFacturacionAsync(ConsultaFactuSistemaFacturacionRequest request) {
            return base.Channel.ConsultaFactuSistemaFacturacionAsync(request);
        }

        public Task<ConsultaFactuSistemaFacturacionResponse> ConsultaFactuSistemaFacturacionAsync(ConsultaFactuSistemaFacturacionType ConsultaFactuSistemaFacturacion) {
            var inValue = new ConsultaFactuSistemaFacturacionRequest { ConsultaFactuSistemaFacturacion = ConsultaFactuSistemaFacturacion };
            return ((sfPortTypeVerifactu)this).ConsultaFactuSistemaFacturacionAsync(inValue);
        }

        public enum EndpointConfiguration {
            SistemaVerifactu,
            SistemaVerifactuSello,
            SistemaVerifactuPruebas,
            SistemaVerifactuSelloPruebas,
        }

        // Transport security (https) as the service asks; a plain http address (a stand-in on this machine) goes without.
        private static System.ServiceModel.Channels.Binding GetBinding(EndpointAddress address) {
            var result = new BasicHttpBinding();
            // With the default buffered transfer mode, WCF requires MaxBufferSize to equal
            // MaxReceivedMessageSize, so both are raised to int.MaxValue (2147483647).
            // ReaderQuotas.Max also lifts the XML reader's depth, string-length and array limits.
            result.MaxBufferSize = int.MaxValue;
            result.ReaderQuotas = System.Xml.XmlDictionaryReaderQuotas.Max;
            result.MaxReceivedMessageSize = 2147483647;
            // Cookies that the service sets are kept and sent back on later calls made through
            // this client's channel.
            result.AllowCookies = true;
            result.Security.Mode = address.Uri.Scheme == Uri.UriSchemeHttps ? BasicHttpSecurityMode.Transport : BasicHttpSecurityMode.None;
            return result;
        }

        private static EndpointAddress GetEndpointAddress(EndpointConfiguration endpointConfiguration) {
            // A non-empty setting wins over every enum member, and an empty one counts as unset.
            // Text that is not an absolute URI makes EndpointAddress throw.
            string setting = Environment.GetEnvironmentVariable("VELLALIO_VERIFACTU_URL");
            if (!string.IsNullOrEmpty(setting))
                return new EndpointAddress(setting);
            switch (endpointConfiguration) {
                case EndpointConfiguration.SistemaVerifactu:
                    return new EndpointAddress("https://www1.agenciatributaria.gob.es/wlpl/TIKE-CONT/ws/SistemaFacturacion/VerifactuSOAP");
                case EndpointConfiguration.SistemaVerifactuSello:
                    return new EndpointAddress("https://www10.agenciatributaria.gob.es/wlpl/TIKE-CONT/ws/SistemaFacturacion/VerifactuSOAP");
                case EndpointConfiguration.SistemaVerifactuPruebas:
                    return new EndpointAddress("https://prewww1.aeat.es/wlpl/TIKE-CONT/ws/SistemaFacturacion/VerifactuSOAP");
                case EndpointConfiguration.SistemaVerifactuSelloPruebas:
                    return new EndpointAddress("https://prewww10.aeat.es/wlpl/TIKE-CONT/ws/SistemaFacturacion/VerifactuSOAP");
            }
            // Reached only for a value outside the four members, e.g. (EndpointConfiguration)7
            // cast from an int; the message names that value.
            throw new InvalidOperationException(string.Format("No se pudo encontrar un punto de conexión con el nombre '{0}'.", endpointConfiguration));
        }
    }
}
