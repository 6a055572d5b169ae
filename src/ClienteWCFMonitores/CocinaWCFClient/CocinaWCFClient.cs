namespace ClienteWCFMonitores.CocinaWCFClient
{
    using System.Runtime.Serialization;
    using System;

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="EstadosLineaComandaMonitorCocina", Namespace="http://schemas.datacontract.org/2004/07/CapaUtil.CompartidoTPV_Y_MonitorCocina")]
    public enum EstadosLineaComandaMonitorCocina
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        LineaNueva = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Cantada = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Pasada = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Imprimida = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Avisada = 6,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        AvisoFallido = 7,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        PostPasada = 8,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Anulada = 10,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Traspasado = 11,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="CocinaWCFClient.ICocina")]
    public interface ICocina
    {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/ActualizarComanda", ReplyAction="http://tempuri.org/ICocina/ActualizarComandaResponse")]
        int ActualizarComanda(CapaDatosCocina.DsCocina datos, int NumImpresora);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/ActualizarComanda", ReplyAction="http://tempuri.org/ICocina/ActualizarComandaResponse")]
        System.Threading.Tasks.Task<int> ActualizarComandaAsync(CapaDatosCocina.DsCocina datos, int NumImpresora);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/BorrarComanda", ReplyAction="http://tempuri.org/ICocina/BorrarComandaResponse")]
        int BorrarComanda(int numComanda, int numTerminal);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/BorrarComanda", ReplyAction="http://tempuri.org/ICocina/BorrarComandaResponse")]
        System.Threading.Tasks.Task<int> BorrarComandaAsync(int numComanda, int numTerminal);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/Aviso", ReplyAction="http://tempuri.org/ICocina/AvisoResponse")]
        int Aviso(string Mensaje, int numTerminal, int codEmpleado, string NombreEmpleado);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/Aviso", ReplyAction="http://tempuri.org/ICocina/AvisoResponse")]
        System.Threading.Tasks.Task<int> AvisoAsync(string Mensaje, int numTerminal, int codEmpleado, string NombreEmpleado);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/AvisoConComandaActiva", ReplyAction="http://tempuri.org/ICocina/AvisoConComandaActivaResponse")]
        int AvisoConComandaActiva(int Tipo, string Mensaje, int numTerminal, int numComanda, int codEmpleado, string NombreEmpleado, int numMesaTaburete, decimal codSalon, string nombreSalon);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/AvisoConComandaActiva", ReplyAction="http://tempuri.org/ICocina/AvisoConComandaActivaResponse")]
        System.Threading.Tasks.Task<int> AvisoConComandaActivaAsync(int Tipo, string Mensaje, int numTerminal, int numComanda, int codEmpleado, string NombreEmpleado, int numMesaTaburete, decimal codSalon, string nombreSalon);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/TraspasarLineas", ReplyAction="http://tempuri.org/ICocina/TraspasarLineasResponse")]
        void TraspasarLineas(CapaDatosCocina.ICocina.InfoTrapaso Info);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/TraspasarLineas", ReplyAction="http://tempuri.org/ICocina/TraspasarLineasResponse")]
        System.Threading.Tasks.Task TraspasarLineasAsync(CapaDatosCocina.ICocina.InfoTrapaso Info);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/DameEstadoComanda", ReplyAction="http://tempuri.org/ICocina/DameEstadoComandaResponse")]
        CapaDatosCocina.DsEmisionCocina DameEstadoComanda(int numComanda, int numTerminal);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/DameEstadoComanda", ReplyAction="http://tempuri.org/ICocina/DameEstadoComandaResponse")]
        System.Threading.Tasks.Task<CapaDatosCocina.DsEmisionCocina> DameEstadoComandaAsync(int numComanda, int numTerminal);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/DameLineasDelEstado", ReplyAction="http://tempuri.org/ICocina/DameLineasDelEstadoResponse")]
        CapaDatosCocina.DsEmisionCocina DameLineasDelEstado(int numComanda, int numTerminal, EstadosLineaComandaMonitorCocina estado);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/DameLineasDelEstado", ReplyAction="http://tempuri.org/ICocina/DameLineasDelEstadoResponse")]
        System.Threading.Tasks.Task<CapaDatosCocina.DsEmisionCocina> DameLineasDelEstadoAsync(int numComanda, int numTerminal, EstadosLineaComandaMonitorCocina estado);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/DameComandas", ReplyAction="http://tempuri.org/ICocina/DameComandasResponse")]
        CapaDatosCocina.DsEmisionCocina DameComandas();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/DameComandas", ReplyAction="http://tempuri.org/ICocina/DameComandasResponse")]
        System.Threading.Tasks.Task<CapaDatosCocina.DsEmisionCocina> DameComandasAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/SetEstadoLinea", ReplyAction="http://tempuri.org/ICocina/SetEstadoLineaResponse")]
        void SetEstadoLinea(int numComanda, int numTerminal, int numlinea, int numLineaMenu, EstadosLineaComandaMonitorCocina NuevoEstado, short MinutosDesdeNuevaAPasada);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/ICocina/SetEstadoLinea", ReplyAction="http://tempuri.org/ICocina/SetEstadoLineaResponse")]
        System.Threading.Tasks.Task SetEstadoLineaAsync(int numComanda, int numTerminal, int numlinea, int numLineaMenu, EstadosLineaComandaMonitorCocina NuevoEstado, short MinutosDesdeNuevaAPasada);
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class CocinaClient : System.ServiceModel.ClientBase<ICocina>, ICocina
    {
        
        public CocinaClient()
        {
        }
        
        public CocinaClient(string endpointConfigurationName) : 
                base(endpointConfigurationName)
        {
        }
        
        public CocinaClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress)
        {
        }
        
        public CocinaClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress)
        {
        }
        
        public CocinaClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress)
        {
        }
        
        public int ActualizarComanda(CapaDatosCocina.DsCocina datos, int NumImpresora)
        {
            return base.Channel.ActualizarComanda(datos, NumImpresora);
        }
        
        public System.Threading.Tasks.Task<int> ActualizarComandaAsync(CapaDatosCocina.DsCocina datos, int NumImpresora)
        {
            return base.Channel.ActualizarComandaAsync(datos, NumImpresora);
        }
        
        public int BorrarComanda(int numComanda, int numTerminal)
        {
            return base.Channel.BorrarComanda(numComanda, numTerminal);
        }
        
        public System.Threading.Tasks.Task<int> BorrarComandaAsync(int numComanda, int numTerminal)
        {
            return base.Channel.BorrarComandaAsync(numComanda, numTerminal);
        }
        
        public int Aviso(string Mensaje, int numTerminal, int codEmpleado, string NombreEmpleado)
        {
            return base.Channel.Aviso(Mensaje, numTerminal, codEmpleado, NombreEmpleado);
        }
        
        public System.Threading.Tasks.Task<int> AvisoAsync(string Mensaje, int numTerminal, int codEmpleado, string NombreEmpleado)
        {
            return base.Channel.AvisoAsync(Mensaje, numTerminal, codEmpleado, NombreEmpleado);
        }
        
        public int AvisoConComandaActiva(int Tipo, string Mensaje, int numTerminal, int numComanda, int codEmpleado, string NombreEmpleado, int numMesaTaburete, decimal codSalon, string nombreSalon)
        {
            return base.Channel.AvisoConComandaActiva(Tipo, Mensaje, numTerminal, numComanda, codEmpleado, NombreEmpleado, numMesaTaburete, codSalon, nombreSalon);
        }
        
        public System.Threading.Tasks.Task<int> AvisoConComandaActivaAsync(int Tipo, string Mensaje, int numTerminal, int numComanda, int codEmpleado, string NombreEmpleado, int numMesaTaburete, decimal codSalon, string nombreSalon)
        {
            return base.Channel.AvisoConComandaActivaAsync(Tipo, Mensaje, numTerminal, numComanda, codEmpleado, NombreEmpleado, numMesaTaburete, codSalon, nombreSalon);
        }
        
        public void TraspasarLineas(CapaDatosCocina.ICocina.InfoTrapaso Info)
        {
            base.Channel.TraspasarLineas(Info);
        }
        
        public System.Threading.Tasks.Task TraspasarLineasAsync(CapaDatosCocina.ICocina.InfoTrapaso Info)
        {
            return base.Channel.TraspasarLineasAsync(Info);
        }
        
        public CapaDatosCocina.DsEmisionCocina DameEstadoComanda(int numComanda, int numTerminal)
        {
            return base.Channel.DameEstadoComanda(numComanda, numTerminal);
        }
        
        public System.Threading.Tasks.Task<CapaDatosCocina.DsEmisionCocina> DameEstadoComandaAsync(int numComanda, int numTerminal)
        {
            // Mono's WCF client doesn't send Task-based operations; the same operation runs on a task.
            return System.Threading.Tasks.Task.Run(() => base.Channel.DameEstadoComanda(numComanda, numTerminal));
        }
        
        public CapaDatosCocina.DsEmisionCocina DameLineasDelEstado(int numComanda, int numTerminal, ClienteWCFMonitores.CocinaWCFClient.EstadosLineaComandaMonitorCocina estado)
        {
            return base.Channel.DameLineasDelEstado(numComanda, numTerminal, estado);
        }
        
        public System.Threading.Tasks.Task<CapaDatosCocina.DsEmisionCocina> DameLineasDelEstadoAsync(int numComanda, int numTerminal, ClienteWCFMonitores.CocinaWCFClient.EstadosLineaComandaMonitorCocina estado)
        {
            return base.Channel.DameLineasDelEstadoAsync(numComanda, numTerminal, estado);
        }

        public CapaDatosCocina.DsEmisionCocina DameComandas()
        {
            return base.Channel.DameComandas();
        }
        
        public System.Threading.Tasks.Task<CapaDatosCocina.DsEmisionCocina> DameComandasAsync()
        {
            return base.Channel.DameComandasAsync();
        }
        
        public void SetEstadoLinea(int numComanda, int numTerminal, int numlinea, int numLineaMenu, ClienteWCFMonitores.CocinaWCFClient.EstadosLineaComandaMonitorCocina NuevoEstado, short MinutosDesdeNuevaAPasada)
        {
            base.Channel.SetEstadoLinea(numComanda, numTerminal, numlinea, numLineaMenu, NuevoEstado, MinutosDesdeNuevaAPasada);
        }
        
        public System.Threading.Tasks.Task SetEstadoLineaAsync(int numComanda, int numTerminal, int numlinea, int numLineaMenu, ClienteWCFMonitores.CocinaWCFClient.EstadosLineaComandaMonitorCocina NuevoEstado, short MinutosDesdeNuevaAPasada)
        {
            // Mono's WCF client doesn't send Task-based operations; the same operation runs on a task.
            return System.Threading.Tasks.Task.Run(() => base.Channel.SetEstadoLinea(numComanda, numTerminal, numlinea, numLineaMenu, NuevoEstado, MinutosDesdeNuevaAPasada));
        }
    }
}
