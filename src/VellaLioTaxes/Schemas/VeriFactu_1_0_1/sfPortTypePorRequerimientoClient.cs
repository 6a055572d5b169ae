namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.ServiceModel;
    using System;
    using System.Threading.Tasks;

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    public class sfPortTypePorRequerimientoClient : System.ServiceModel.ClientBase<sfPortTypePorRequerimiento>, sfPortTypePorRequerimiento {
        public sfPortTypePorRequerimientoClient(EndpointConfiguration endpointConfiguration) : 
                base(sfPortTypePorRequerimientoClient.GetBindingForEndpoint(endpointConfiguration), sfPortTypePorRequerimientoClient.GetEndpointAddress(endpointConfiguration)) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public sfPortTypePorRequerimientoClient(EndpointConfiguration endpointConfiguration, string remoteAddress) : 
                base(sfPortTypePorRequerimientoClient.GetBindingForEndpoint(endpointConfiguration), new System.ServiceModel.EndpointAddress(remoteAddress)) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public sfPortTypePorRequerimientoClient(EndpointConfiguration endpointConfiguration, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(sfPortTypePorRequerimientoClient.GetBindingForEndpoint(endpointConfiguration), remoteAddress) {
            this.Endpoint.Name = endpointConfiguration.ToString();
        }
        
        public sfPortTypePorRequerimientoClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.Threading.Tasks.Task<RegFactuSistemaFacturacionResponse> sfPortTypePorRequerimiento.RegFactuSistemaFacturacionAsync(RegFactuSistemaFacturacionRequest request) {
            return base.Channel.RegFactuSistemaFacturacionAsync(request);
        }

        public Task<RegFactuSistemaFacturacionResponse> RegFactuSistemaFacturacionAsync(RegFactuSistemaFacturacion RegFactuSistemaFacturacion) {
            RegFactuSistemaFacturacionRequest inValue = new RegFactuSistemaFacturacionRequest();
            inValue.RegFactuSistemaFacturacion = RegFactuSistemaFacturacion;
            return ((sfPortTypePorRequerimiento)(this)).RegFactuSistemaFacturacionAsync(inValue);
        }
        
        public virtual System.Threading.Tasks.Task OpenAsync() {
            return System.Threading.Tasks.Task.Factory.FromAsync(((System.ServiceModel.ICommunicationObject)(this)).BeginOpen(null, null), new System.Action<System.IAsyncResult>(((System.ServiceModel.ICommunicationObject)(this)).EndOpen));
        }

        public enum EndpointConfiguration {
            
            SistemaRequerimiento,
            
            SistemaRequerimientoSello,
            
            SistemaRequerimientoPruebas,
            
            SistemaRequerimientoSelloPruebas,
        }
        
        private static System.ServiceModel.Channels.Binding GetBindingForEndpoint(EndpointConfiguration endpointConfiguration) {
            if ((endpointConfiguration == EndpointConfiguration.SistemaRequerimiento)) {
                System.ServiceModel.BasicHttpBinding result = new System.ServiceModel.BasicHttpBinding();
                result.MaxBufferSize = int.MaxValue;
                result.ReaderQuotas = System.Xml.XmlDictionaryReaderQuotas.Max;
                result.MaxReceivedMessageSize = 2147483647;
                result.AllowCookies = true;
                result.Security.Mode = System.ServiceModel.BasicHttpSecurityMode.Transport;
                return result;
            }
            if ((endpointConfiguration == EndpointConfiguration.SistemaRequerimientoSello)) {
                System.ServiceModel.BasicHttpBinding result = new System.ServiceModel.BasicHttpBinding();
                result.MaxBufferSize = int.MaxValue;
                result.ReaderQuotas = System.Xml.XmlDictionaryReaderQuotas.Max;
                result.MaxReceivedMessageSize = 2147483647;
                result.AllowCookies = true;
                result.Security.Mode = System.ServiceModel.BasicHttpSecurityMode.Transport;
                return result;
            }
            if ((endpointConfiguration == EndpointConfiguration.SistemaRequerimientoPruebas)) {
                System.ServiceModel.BasicHttpBinding result = new System.ServiceModel.BasicHttpBinding();
                result.MaxBufferSize = int.MaxValue;
                result.ReaderQuotas = System.Xml.XmlDictionaryReaderQuotas.Max;
                result.MaxReceivedMessageSize = 2147483647;
                result.AllowCookies = true;
                result.Security.Mode = System.ServiceModel.BasicHttpSecurityMode.Transport;
                return result;
            }
            if ((endpointConfiguration == EndpointConfiguration.SistemaRequerimientoSelloPruebas)) {
                System.ServiceModel.BasicHttpBinding result = new System.ServiceModel.BasicHttpBinding();
                result.MaxBufferSize = int.MaxValue;
                result.ReaderQuotas = System.Xml.XmlDictionaryReaderQuotas.Max;
                result.MaxReceivedMessageSize = 2147483647;
                result.AllowCookies = true;
                result.Security.Mode = System.ServiceModel.BasicHttpSecurityMode.Transport;
                return result;
            }
            throw new System.InvalidOperationException(string.Format("No se pudo encontrar un punto de conexión con el nombre \'{0}\'.", endpointConfiguration));
        }
        
        private static System.ServiceModel.EndpointAddress GetEndpointAddress(EndpointConfiguration endpointConfiguration) {
            if ((endpointConfiguration == EndpointConfiguration.SistemaRequerimiento)) {
                return new System.ServiceModel.EndpointAddress("https://www9.agenciatributaria.gob.es/wlpl/TIKE-CONT/ws/SistemaFacturacion/Veri" +
                        "factuSOAP");
            }
            if ((endpointConfiguration == EndpointConfiguration.SistemaRequerimientoSello)) {
                return new System.ServiceModel.EndpointAddress("https://www9.agenciatributaria.gob.es/wlpl/TIKE-CONT/ws/SistemaFacturacion/Veri" +
                        "factuSOAP");
            }
            if ((endpointConfiguration == EndpointConfiguration.SistemaRequerimientoPruebas)) {
                return new System.ServiceModel.EndpointAddress("https://prewww10.aeat.es/wlpl/TIKE-CONT/ws/SistemaFacturacion/VerifactuSOAP");
            }
            if ((endpointConfiguration == EndpointConfiguration.SistemaRequerimientoSelloPruebas)) {
                return new System.ServiceModel.EndpointAddress("https://prewww10.aeat.es/wlpl/TIKE-CONT/ws/SistemaFacturacion/VerifactuSOAP");
            }
            throw new System.InvalidOperationException(string.Format("No se pudo encontrar un punto de conexión con el nombre \'{0}\'.", endpointConfiguration));
        }
    }
}
