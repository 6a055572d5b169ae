namespace VellaLio.Taxes.Verifactu.RegistroEventos
{
    using System.Xml.Serialization;

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class ResumenEventosType
    {
        private System.Collections.Generic.List<TipoEventoAgrType> _tipoEvento;

        private IDFacturaExpedidaHuellaType _registroFacturacionInicialPeriodo;

        private IDFacturaExpedidaHuellaType _registroFacturacionFinalPeriodo;

        private string _numeroDeRegistrosFacturacionAltaGenerados;

        private string _sumaCuotaTotalAlta;

        private string _sumaImporteTotalAlta;

        private string _numeroDeRegistrosFacturacionAnulacionGenerados;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("TipoEvento")]
        public System.Collections.Generic.List<TipoEventoAgrType> TipoEvento
        {
            get
            {
                return this._tipoEvento;
            }
            set
            {
                this._tipoEvento = value;
            }
        }

        /// <remarks/>
        public IDFacturaExpedidaHuellaType RegistroFacturacionInicialPeriodo
        {
            get
            {
                return this._registroFacturacionInicialPeriodo;
            }
            set
            {
                this._registroFacturacionInicialPeriodo = value;
            }
        }

        /// <remarks/>
        public IDFacturaExpedidaHuellaType RegistroFacturacionFinalPeriodo
        {
            get
            {
                return this._registroFacturacionFinalPeriodo;
            }
            set
            {
                this._registroFacturacionFinalPeriodo = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosFacturacionAltaGenerados
        {
            get
            {
                return this._numeroDeRegistrosFacturacionAltaGenerados;
            }
            set
            {
                this._numeroDeRegistrosFacturacionAltaGenerados = value;
            }
        }

        /// <remarks/>
        public string SumaCuotaTotalAlta
        {
            get
            {
                return this._sumaCuotaTotalAlta;
            }
            set
            {
                this._sumaCuotaTotalAlta = value;
            }
        }

        /// <remarks/>
        public string SumaImporteTotalAlta
        {
            get
            {
                return this._sumaImporteTotalAlta;
            }
            set
            {
                this._sumaImporteTotalAlta = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosFacturacionAnulacionGenerados
        {
            get
            {
                return this._numeroDeRegistrosFacturacionAnulacionGenerados;
            }
            set
            {
                this._numeroDeRegistrosFacturacionAnulacionGenerados = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class IDFacturaExpedidaHuellaType
    {
        private string _iDEmisorFactura;

        private string _numSerieFactura;

        private string _fechaExpedicionFactura;

        private string _huella;

        /// <remarks/>
        public string IDEmisorFactura
        {
            get
            {
                return this._iDEmisorFactura;
            }
            set
            {
                this._iDEmisorFactura = value;
            }
        }

        /// <remarks/>
        public string NumSerieFactura
        {
            get
            {
                return this._numSerieFactura;
            }
            set
            {
                this._numSerieFactura = value;
            }
        }

        /// <remarks/>
        public string FechaExpedicionFactura
        {
            get
            {
                return this._fechaExpedicionFactura;
            }
            set
            {
                this._fechaExpedicionFactura = value;
            }
        }

        /// <remarks/>
        public string Huella
        {
            get
            {
                return this._huella;
            }
            set
            {
                this._huella = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class ExportacionRegEventoPeriodoType
    {
        private string _fechaHoraHusoInicioPeriodoExport;

        private string _fechaHoraHusoFinPeriodoExport;

        private RegEventoType _registroEventoInicialPeriodo;

        private RegEventoType _registroEventoFinalPeriodo;

        private string _numeroDeRegEventoExportados;

        private SiNoType _regEventoExportadosDejanDeConservarse;

        /// <remarks/>
        public string FechaHoraHusoInicioPeriodoExport
        {
            get
            {
                return this._fechaHoraHusoInicioPeriodoExport;
            }
            set
            {
                this._fechaHoraHusoInicioPeriodoExport = value;
            }
        }

        /// <remarks/>
        public string FechaHoraHusoFinPeriodoExport
        {
            get
            {
                return this._fechaHoraHusoFinPeriodoExport;
            }
            set
            {
                this._fechaHoraHusoFinPeriodoExport = value;
            }
        }

        /// <remarks/>
        public RegEventoType RegistroEventoInicialPeriodo
        {
            get
            {
                return this._registroEventoInicialPeriodo;
            }
            set
            {
                this._registroEventoInicialPeriodo = value;
            }
        }

        /// <remarks/>
        public RegEventoType RegistroEventoFinalPeriodo
        {
            get
            {
                return this._registroEventoFinalPeriodo;
            }
            set
            {
                this._registroEventoFinalPeriodo = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegEventoExportados
        {
            get
            {
                return this._numeroDeRegEventoExportados;
            }
            set
            {
                this._numeroDeRegEventoExportados = value;
            }
        }

        /// <remarks/>
        public SiNoType RegEventoExportadosDejanDeConservarse
        {
            get
            {
                return this._regEventoExportadosDejanDeConservarse;
            }
            set
            {
                this._regEventoExportadosDejanDeConservarse = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class RegEventoType
    {
        private TipoEventoType _tipoEvento;

        private string _fechaHoraHusoEvento;

        private string _huellaEvento;

        /// <remarks/>
        public TipoEventoType TipoEvento
        {
            get
            {
                return this._tipoEvento;
            }
            set
            {
                this._tipoEvento = value;
            }
        }

        /// <remarks/>
        public string FechaHoraHusoEvento
        {
            get
            {
                return this._fechaHoraHusoEvento;
            }
            set
            {
                this._fechaHoraHusoEvento = value;
            }
        }

        /// <remarks/>
        public string HuellaEvento
        {
            get
            {
                return this._huellaEvento;
            }
            set
            {
                this._huellaEvento = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class ExportacionRegFacturacionPeriodoType
    {
        private string _fechaHoraHusoInicioPeriodoExport;

        private string _fechaHoraHusoFinPeriodoExport;

        private IDFacturaExpedidaHuellaType _registroFacturacionInicialPeriodo;

        private IDFacturaExpedidaHuellaType _registroFacturacionFinalPeriodo;

        private string _numeroDeRegistrosFacturacionAltaExportados;

        private string _sumaCuotaTotalAlta;

        private string _sumaImporteTotalAlta;

        private string _numeroDeRegistrosFacturacionAnulacionExportados;

        private SiNoType _registrosFacturacionExportadosDejanDeConservarse;

        /// <remarks/>
        public string FechaHoraHusoInicioPeriodoExport
        {
            get
            {
                return this._fechaHoraHusoInicioPeriodoExport;
            }
            set
            {
                this._fechaHoraHusoInicioPeriodoExport = value;
            }
        }

        /// <remarks/>
        public string FechaHoraHusoFinPeriodoExport
        {
            get
            {
                return this._fechaHoraHusoFinPeriodoExport;
            }
            set
            {
                this._fechaHoraHusoFinPeriodoExport = value;
            }
        }

        /// <remarks/>
        public IDFacturaExpedidaHuellaType RegistroFacturacionInicialPeriodo
        {
            get
            {
                return this._registroFacturacionInicialPeriodo;
            }
            set
            {
                this._registroFacturacionInicialPeriodo = value;
            }
        }

        /// <remarks/>
        public IDFacturaExpedidaHuellaType RegistroFacturacionFinalPeriodo
        {
            get
            {
                return this._registroFacturacionFinalPeriodo;
            }
            set
            {
                this._registroFacturacionFinalPeriodo = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosFacturacionAltaExportados
        {
            get
            {
                return this._numeroDeRegistrosFacturacionAltaExportados;
            }
            set
            {
                this._numeroDeRegistrosFacturacionAltaExportados = value;
            }
        }

        /// <remarks/>
        public string SumaCuotaTotalAlta
        {
            get
            {
                return this._sumaCuotaTotalAlta;
            }
            set
            {
                this._sumaCuotaTotalAlta = value;
            }
        }

        /// <remarks/>
        public string SumaImporteTotalAlta
        {
            get
            {
                return this._sumaImporteTotalAlta;
            }
            set
            {
                this._sumaImporteTotalAlta = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosFacturacionAnulacionExportados
        {
            get
            {
                return this._numeroDeRegistrosFacturacionAnulacionExportados;
            }
            set
            {
                this._numeroDeRegistrosFacturacionAnulacionExportados = value;
            }
        }

        /// <remarks/>
        public SiNoType RegistrosFacturacionExportadosDejanDeConservarse
        {
            get
            {
                return this._registrosFacturacionExportadosDejanDeConservarse;
            }
            set
            {
                this._registrosFacturacionExportadosDejanDeConservarse = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class DeteccionAnomaliasRegEventoType
    {
        private TipoAnomaliaType _tipoAnomalia;

        private string _otrosDatosAnomalia;

        private RegEventoType _regEventoAnomalo;

        /// <remarks/>
        public TipoAnomaliaType TipoAnomalia
        {
            get
            {
                return this._tipoAnomalia;
            }
            set
            {
                this._tipoAnomalia = value;
            }
        }

        /// <remarks/>
        public string OtrosDatosAnomalia
        {
            get
            {
                return this._otrosDatosAnomalia;
            }
            set
            {
                this._otrosDatosAnomalia = value;
            }
        }

        /// <remarks/>
        public RegEventoType RegEventoAnomalo
        {
            get
            {
                return this._regEventoAnomalo;
            }
            set
            {
                this._regEventoAnomalo = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class LanzamientoProcesoDeteccionAnomaliasRegEventoType
    {
        private SiNoType _realizadoProcesoSobreIntegridadHuellasRegEvento;

        private string _numeroDeRegistrosEventoProcesadosSobreIntegridadHuellas;

        private SiNoType _realizadoProcesoSobreIntegridadFirmasRegEvento;

        private string _numeroDeRegistrosEventoProcesadosSobreIntegridadFirmas;

        private SiNoType _realizadoProcesoSobreTrazabilidadCadenaRegEvento;

        private string _numeroDeRegistrosEventoProcesadosSobreTrazabilidadCadena;

        private SiNoType _realizadoProcesoSobreTrazabilidadFechasRegEvento;

        private string _numeroDeRegistrosEventoProcesadosSobreTrazabilidadFechas;

        /// <remarks/>
        public SiNoType RealizadoProcesoSobreIntegridadHuellasRegEvento
        {
            get
            {
                return this._realizadoProcesoSobreIntegridadHuellasRegEvento;
            }
            set
            {
                this._realizadoProcesoSobreIntegridadHuellasRegEvento = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosEventoProcesadosSobreIntegridadHuellas
        {
            get
            {
                return this._numeroDeRegistrosEventoProcesadosSobreIntegridadHuellas;
            }
            set
            {
                this._numeroDeRegistrosEventoProcesadosSobreIntegridadHuellas = value;
            }
        }

        /// <remarks/>
        public SiNoType RealizadoProcesoSobreIntegridadFirmasRegEvento
        {
            get
            {
                return this._realizadoProcesoSobreIntegridadFirmasRegEvento;
            }
            set
            {
                this._realizadoProcesoSobreIntegridadFirmasRegEvento = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosEventoProcesadosSobreIntegridadFirmas
        {
            get
            {
                return this._numeroDeRegistrosEventoProcesadosSobreIntegridadFirmas;
            }
            set
            {
                this._numeroDeRegistrosEventoProcesadosSobreIntegridadFirmas = value;
            }
        }

        /// <remarks/>
        public SiNoType RealizadoProcesoSobreTrazabilidadCadenaRegEvento
        {
            get
            {
                return this._realizadoProcesoSobreTrazabilidadCadenaRegEvento;
            }
            set
            {
                this._realizadoProcesoSobreTrazabilidadCadenaRegEvento = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosEventoProcesadosSobreTrazabilidadCadena
        {
            get
            {
                return this._numeroDeRegistrosEventoProcesadosSobreTrazabilidadCadena;
            }
            set
            {
                this._numeroDeRegistrosEventoProcesadosSobreTrazabilidadCadena = value;
            }
        }

        /// <remarks/>
        public SiNoType RealizadoProcesoSobreTrazabilidadFechasRegEvento
        {
            get
            {
                return this._realizadoProcesoSobreTrazabilidadFechasRegEvento;
            }
            set
            {
                this._realizadoProcesoSobreTrazabilidadFechasRegEvento = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosEventoProcesadosSobreTrazabilidadFechas
        {
            get
            {
                return this._numeroDeRegistrosEventoProcesadosSobreTrazabilidadFechas;
            }
            set
            {
                this._numeroDeRegistrosEventoProcesadosSobreTrazabilidadFechas = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class IDFacturaExpedidaType
    {
        private string _iDEmisorFactura;

        private string _numSerieFactura;

        private string _fechaExpedicionFactura;

        /// <remarks/>
        public string IDEmisorFactura
        {
            get
            {
                return this._iDEmisorFactura;
            }
            set
            {
                this._iDEmisorFactura = value;
            }
        }

        /// <remarks/>
        public string NumSerieFactura
        {
            get
            {
                return this._numSerieFactura;
            }
            set
            {
                this._numSerieFactura = value;
            }
        }

        /// <remarks/>
        public string FechaExpedicionFactura
        {
            get
            {
                return this._fechaExpedicionFactura;
            }
            set
            {
                this._fechaExpedicionFactura = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class DeteccionAnomaliasRegFacturacionType
    {
        private TipoAnomaliaType _tipoAnomalia;

        private string _otrosDatosAnomalia;

        private IDFacturaExpedidaType _registroFacturacionAnomalo;

        /// <remarks/>
        public TipoAnomaliaType TipoAnomalia
        {
            get
            {
                return this._tipoAnomalia;
            }
            set
            {
                this._tipoAnomalia = value;
            }
        }

        /// <remarks/>
        public string OtrosDatosAnomalia
        {
            get
            {
                return this._otrosDatosAnomalia;
            }
            set
            {
                this._otrosDatosAnomalia = value;
            }
        }

        /// <remarks/>
        public IDFacturaExpedidaType RegistroFacturacionAnomalo
        {
            get
            {
                return this._registroFacturacionAnomalo;
            }
            set
            {
                this._registroFacturacionAnomalo = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class LanzamientoProcesoDeteccionAnomaliasRegFacturacionType
    {
        private SiNoType _realizadoProcesoSobreIntegridadHuellasRegFacturacion;

        private string _numeroDeRegistrosFacturacionProcesadosSobreIntegridadHuellas;

        private SiNoType _realizadoProcesoSobreIntegridadFirmasRegFacturacion;

        private string _numeroDeRegistrosFacturacionProcesadosSobreIntegridadFirmas;

        private SiNoType _realizadoProcesoSobreTrazabilidadCadenaRegFacturacion;

        private string _numeroDeRegistrosFacturacionProcesadosSobreTrazabilidadCadena;

        private SiNoType _realizadoProcesoSobreTrazabilidadFechasRegFacturacion;

        private string _numeroDeRegistrosFacturacionProcesadosSobreTrazabilidadFechas;

        /// <remarks/>
        public SiNoType RealizadoProcesoSobreIntegridadHuellasRegFacturacion
        {
            get
            {
                return this._realizadoProcesoSobreIntegridadHuellasRegFacturacion;
            }
            set
            {
                this._realizadoProcesoSobreIntegridadHuellasRegFacturacion = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosFacturacionProcesadosSobreIntegridadHuellas
        {
            get
            {
                return this._numeroDeRegistrosFacturacionProcesadosSobreIntegridadHuellas;
            }
            set
            {
                this._numeroDeRegistrosFacturacionProcesadosSobreIntegridadHuellas = value;
            }
        }

        /// <remarks/>
        public SiNoType RealizadoProcesoSobreIntegridadFirmasRegFacturacion
        {
            get
            {
                return this._realizadoProcesoSobreIntegridadFirmasRegFacturacion;
            }
            set
            {
                this._realizadoProcesoSobreIntegridadFirmasRegFacturacion = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosFacturacionProcesadosSobreIntegridadFirmas
        {
            get
            {
                return this._numeroDeRegistrosFacturacionProcesadosSobreIntegridadFirmas;
            }
            set
            {
                this._numeroDeRegistrosFacturacionProcesadosSobreIntegridadFirmas = value;
            }
        }

        /// <remarks/>
        public SiNoType RealizadoProcesoSobreTrazabilidadCadenaRegFacturacion
        {
            get
            {
                return this._realizadoProcesoSobreTrazabilidadCadenaRegFacturacion;
            }
            set
            {
                this._realizadoProcesoSobreTrazabilidadCadenaRegFacturacion = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosFacturacionProcesadosSobreTrazabilidadCadena
        {
            get
            {
                return this._numeroDeRegistrosFacturacionProcesadosSobreTrazabilidadCadena;
            }
            set
            {
                this._numeroDeRegistrosFacturacionProcesadosSobreTrazabilidadCadena = value;
            }
        }

        /// <remarks/>
        public SiNoType RealizadoProcesoSobreTrazabilidadFechasRegFacturacion
        {
            get
            {
                return this._realizadoProcesoSobreTrazabilidadFechasRegFacturacion;
            }
            set
            {
                this._realizadoProcesoSobreTrazabilidadFechasRegFacturacion = value;
            }
        }

        /// <remarks/>
        public string NumeroDeRegistrosFacturacionProcesadosSobreTrazabilidadFechas
        {
            get
            {
                return this._numeroDeRegistrosFacturacionProcesadosSobreTrazabilidadFechas;
            }
            set
            {
                this._numeroDeRegistrosFacturacionProcesadosSobreTrazabilidadFechas = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class DatosPropiosEventoType
    {
        private object _item;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("DeteccionAnomaliasRegEvento", typeof(DeteccionAnomaliasRegEventoType))]
        [System.Xml.Serialization.XmlElementAttribute("DeteccionAnomaliasRegFacturacion", typeof(DeteccionAnomaliasRegFacturacionType))]
        [System.Xml.Serialization.XmlElementAttribute("ExportacionRegEventoPeriodo", typeof(ExportacionRegEventoPeriodoType))]
        [System.Xml.Serialization.XmlElementAttribute("ExportacionRegFacturacionPeriodo", typeof(ExportacionRegFacturacionPeriodoType))]
        [System.Xml.Serialization.XmlElementAttribute("LanzamientoProcesoDeteccionAnomaliasRegEvento", typeof(LanzamientoProcesoDeteccionAnomaliasRegEventoType))]
        [System.Xml.Serialization.XmlElementAttribute("LanzamientoProcesoDeteccionAnomaliasRegFacturacion", typeof(LanzamientoProcesoDeteccionAnomaliasRegFacturacionType))]
        [System.Xml.Serialization.XmlElementAttribute("ResumenEventos", typeof(ResumenEventosType))]
        public object Item
        {
            get
            {
                return this._item;
            }
            set
            {
                this._item = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class PersonaFisicaJuridicaType
    {
        private string _nombreRazon;

        private object _item;

        /// <remarks/>
        public string NombreRazon
        {
            get
            {
                return this._nombreRazon;
            }
            set
            {
                this._nombreRazon = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("IDOtro", typeof(IDOtroType))]
        [System.Xml.Serialization.XmlElementAttribute("NIF", typeof(string))]
        public object Item
        {
            get
            {
                return this._item;
            }
            set
            {
                this._item = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica" +
        "ciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    public partial class PersonaFisicaJuridicaESType
    {
        private string _nombreRazon;

        private string _nIF;

        /// <remarks/>
        public string NombreRazon
        {
            get
            {
                return this._nombreRazon;
            }
            set
            {
                this._nombreRazon = value;
            }
        }

        /// <remarks/>
        public string NIF
        {
            get
            {
                return this._nIF;
            }
            set
            {
                this._nIF = value;
            }
        }
    }
}
