using System.Xml.Serialization;

namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class BienAltaType {
        
        private string _referenciaBien;
        
        private SiNoEnum _marcaBienInversionEfectosIVA;
        
        private string _fechaOperacion;
        
        private string _fechaInicioUtilizacion;
        
        private TituloEnum _titulo;
        
        private TipoBienEnum _tipoBien;
        
        private SubTipoBienEnum _subTipoBien;
        
        private DatosTipoBienType _datosBien;
        
        private TerritorioAltaActividadEnum _territorioAltaActividad;
        
        private string _epigrafe;
        
        private decimal _porcentajeAfectacion;
        
        private PorcentajeAfectacionIVAeIRPFType _porcentajeAfectacionIVAeIRPF;
        
        private string _valorAmortizableInicial;
        
        private SistemaAmortizacionEnum _sistemaAmortizacion;
        
        private string _amortizacionAcumulada31DiciEjercicioAnt;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaBien {
            get {
                return this._referenciaBien;
            }
            set {
                this._referenciaBien = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public SiNoEnum MarcaBienInversionEfectosIVA {
            get {
                return this._marcaBienInversionEfectosIVA;
            }
            set {
                this._marcaBienInversionEfectosIVA = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string FechaOperacion {
            get {
                return this._fechaOperacion;
            }
            set {
                this._fechaOperacion = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string FechaInicioUtilizacion {
            get {
                return this._fechaInicioUtilizacion;
            }
            set {
                this._fechaInicioUtilizacion = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TituloEnum Titulo {
            get {
                return this._titulo;
            }
            set {
                this._titulo = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TipoBienEnum TipoBien {
            get {
                return this._tipoBien;
            }
            set {
                this._tipoBien = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public SubTipoBienEnum SubTipoBien {
            get {
                return this._subTipoBien;
            }
            set {
                this._subTipoBien = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public DatosTipoBienType DatosBien {
            get {
                return this._datosBien;
            }
            set {
                this._datosBien = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TerritorioAltaActividadEnum TerritorioAltaActividad {
            get {
                return this._territorioAltaActividad;
            }
            set {
                this._territorioAltaActividad = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Epigrafe {
            get {
                return this._epigrafe;
            }
            set {
                this._epigrafe = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public decimal PorcentajeAfectacion {
            get {
                return this._porcentajeAfectacion;
            }
            set {
                this._porcentajeAfectacion = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public PorcentajeAfectacionIVAeIRPFType PorcentajeAfectacionIVAeIRPF {
            get {
                return this._porcentajeAfectacionIVAeIRPF;
            }
            set {
                this._porcentajeAfectacionIVAeIRPF = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ValorAmortizableInicial {
            get {
                return this._valorAmortizableInicial;
            }
            set {
                this._valorAmortizableInicial = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public SistemaAmortizacionEnum SistemaAmortizacion {
            get {
                return this._sistemaAmortizacion;
            }
            set {
                this._sistemaAmortizacion = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string AmortizacionAcumulada31DiciEjercicioAnt {
            get {
                return this._amortizacionAcumulada31DiciEjercicioAnt;
            }
            set {
                this._amortizacionAcumulada31DiciEjercicioAnt = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class DatosTipoBienType {
        
        private object _item;
        
        [System.Xml.Serialization.XmlElementAttribute("Inmueble", typeof(TipoBienInmuebleType), Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [System.Xml.Serialization.XmlElementAttribute("Otro", typeof(TipoBienOtroType), Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [System.Xml.Serialization.XmlElementAttribute("Telefono", typeof(TipoBienTelefonoType), Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [System.Xml.Serialization.XmlElementAttribute("Vehiculo", typeof(TipoBienVehiculoType), Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public object Item {
            get {
                return this._item;
            }
            set {
                this._item = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class TipoBienInmuebleType {
        
        private DireccionType _direccion;
        
        private SiNoEnum _marcaReferenciaCatastralInexistente;
        
        private string _referenciaCatastral;
        
        private string _importeValorSuelo;
        
        private string _importeValorConstruccion;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public DireccionType Direccion {
            get {
                return this._direccion;
            }
            set {
                this._direccion = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public SiNoEnum MarcaReferenciaCatastralInexistente {
            get {
                return this._marcaReferenciaCatastralInexistente;
            }
            set {
                this._marcaReferenciaCatastralInexistente = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaCatastral {
            get {
                return this._referenciaCatastral;
            }
            set {
                this._referenciaCatastral = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ImporteValorSuelo {
            get {
                return this._importeValorSuelo;
            }
            set {
                this._importeValorSuelo = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ImporteValorConstruccion {
            get {
                return this._importeValorConstruccion;
            }
            set {
                this._importeValorConstruccion = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class DireccionType {
        
        private CountryEnum _codigoPais;
        
        private SiglasEnum _siglas;
        
        private string _via;
        
        private string _numero;
        
        private string _letra;
        
        private string _piso;
        
        private string _mano;
        
        private string _municipio;
        
        private string _codigoPostal;
        
        private ProvinciaEnum _codigoProvincia;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public CountryEnum CodigoPais {
            get {
                return this._codigoPais;
            }
            set {
                this._codigoPais = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public SiglasEnum Siglas {
            get {
                return this._siglas;
            }
            set {
                this._siglas = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Via {
            get {
                return this._via;
            }
            set {
                this._via = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Numero {
            get {
                return this._numero;
            }
            set {
                this._numero = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Letra {
            get {
                return this._letra;
            }
            set {
                this._letra = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Piso {
            get {
                return this._piso;
            }
            set {
                this._piso = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Mano {
            get {
                return this._mano;
            }
            set {
                this._mano = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Municipio {
            get {
                return this._municipio;
            }
            set {
                this._municipio = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string CodigoPostal {
            get {
                return this._codigoPostal;
            }
            set {
                this._codigoPostal = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public ProvinciaEnum CodigoProvincia {
            get {
                return this._codigoProvincia;
            }
            set {
                this._codigoProvincia = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class TipoBienOtroType {
        
        private string _descripcionAdicional;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string DescripcionAdicional {
            get {
                return this._descripcionAdicional;
            }
            set {
                this._descripcionAdicional = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class TipoBienTelefonoType {
        
        private string _numeroTelefono;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string NumeroTelefono {
            get {
                return this._numeroTelefono;
            }
            set {
                this._numeroTelefono = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class TipoBienVehiculoType {
        
        private TipoVehiculoEnum _tipoVehiculo;
        
        private string _matricula;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TipoVehiculoEnum TipoVehiculo {
            get {
                return this._tipoVehiculo;
            }
            set {
                this._tipoVehiculo = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Matricula {
            get {
                return this._matricula;
            }
            set {
                this._matricula = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class PorcentajeAfectacionIVAeIRPFType {
        
        private decimal _porcentajeAfectacionIVA;
        
        private decimal _porcentajeAfectacionIRPF;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public decimal PorcentajeAfectacionIVA {
            get {
                return this._porcentajeAfectacionIVA;
            }
            set {
                this._porcentajeAfectacionIVA = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public decimal PorcentajeAfectacionIRPF {
            get {
                return this._porcentajeAfectacionIRPF;
            }
            set {
                this._porcentajeAfectacionIRPF = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable=true)]
    public class BienesBajaType {
        
        private System.Collections.Generic.List<BienBajaType> _bienBaja;
        
        [System.Xml.Serialization.XmlElementAttribute("BienBaja", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public System.Collections.Generic.List<BienBajaType> BienBaja {
            get {
                return this._bienBaja;
            }
            set {
                this._bienBaja = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class BienBajaType {
        
        private string _referenciaBien;
        
        private string _fechaOperacion;
        
        private MotivoBajaBienEnum _motivo;
        
        private string _descripcionMotivoBaja;
        
        private string _identiFacturaJustificante;
        
        private IDFacturaJustificanteType _iDFacturaJustificante;
        
        private GananciaOPerdidaType _renta;
        
        private IVABienBajaType _iVA;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaBien {
            get {
                return this._referenciaBien;
            }
            set {
                this._referenciaBien = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string FechaOperacion {
            get {
                return this._fechaOperacion;
            }
            set {
                this._fechaOperacion = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public MotivoBajaBienEnum Motivo {
            get {
                return this._motivo;
            }
            set {
                this._motivo = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string DescripcionMotivoBaja {
            get {
                return this._descripcionMotivoBaja;
            }
            set {
                this._descripcionMotivoBaja = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string IdentiFacturaJustificante {
            get {
                return this._identiFacturaJustificante;
            }
            set {
                this._identiFacturaJustificante = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public IDFacturaJustificanteType IDFacturaJustificante {
            get {
                return this._iDFacturaJustificante;
            }
            set {
                this._iDFacturaJustificante = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public GananciaOPerdidaType Renta {
            get {
                return this._renta;
            }
            set {
                this._renta = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public IVABienBajaType IVA {
            get {
                return this._iVA;
            }
            set {
                this._iVA = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class IDFacturaJustificanteType {
        
        private object _item;
        
        [System.Xml.Serialization.XmlElementAttribute("IDFactura", typeof(IDFacturaType), Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [System.Xml.Serialization.XmlElementAttribute("IDJustificante", typeof(string), Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public object Item {
            get {
                return this._item;
            }
            set {
                this._item = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class GananciaOPerdidaType {
        
        private object _item;
        
        [System.Xml.Serialization.XmlElementAttribute("Ganancia", typeof(GananciaDetalleType), Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [System.Xml.Serialization.XmlElementAttribute("Perdida", typeof(string), Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public object Item {
            get {
                return this._item;
            }
            set {
                this._item = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class GananciaDetalleType {
        
        private string _gananciaTransmision;
        
        private string _gananciaExentaReinversion;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string GananciaTransmision {
            get {
                return this._gananciaTransmision;
            }
            set {
                this._gananciaTransmision = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string GananciaExentaReinversion {
            get {
                return this._gananciaExentaReinversion;
            }
            set {
                this._gananciaExentaReinversion = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class IVABienBajaType {
        
        private int _prorrataAnoInicio;
        
        private string _regularizacionTransmisionOtros;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public int ProrrataAnoInicio {
            get {
                return this._prorrataAnoInicio;
            }
            set {
                this._prorrataAnoInicio = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string RegularizacionTransmisionOtros {
            get {
                return this._regularizacionTransmisionOtros;
            }
            set {
                this._regularizacionTransmisionOtros = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable=true)]
    public class BienesMejoraType {
        
        private System.Collections.Generic.List<BienMejoraType> _bienMejora;
        
        [System.Xml.Serialization.XmlElementAttribute("BienMejora", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public System.Collections.Generic.List<BienMejoraType> BienMejora {
            get {
                return this._bienMejora;
            }
            set {
                this._bienMejora = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class BienMejoraType {
        
        private string _referenciaBien;
        
        private string _referenciaBienOriginal;
        
        private string _fechaOperacion;
        
        private string _fechaInicioUtilizacion;
        
        private TituloEnum _titulo;
        
        private decimal _porcentajeAfectacion;
        
        private PorcentajeAfectacionIVAeIRPFType _porcentajeAfectacionIVAeIRPF;
        
        private string _valorAmortizableInicial;
        
        private SistemaAmortizacionEnum _sistemaAmortizacion;
        
        private string _amortizacionAcumulada31DiciEjercicioAnt;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaBien {
            get {
                return this._referenciaBien;
            }
            set {
                this._referenciaBien = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaBienOriginal {
            get {
                return this._referenciaBienOriginal;
            }
            set {
                this._referenciaBienOriginal = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string FechaOperacion {
            get {
                return this._fechaOperacion;
            }
            set {
                this._fechaOperacion = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string FechaInicioUtilizacion {
            get {
                return this._fechaInicioUtilizacion;
            }
            set {
                this._fechaInicioUtilizacion = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TituloEnum Titulo {
            get {
                return this._titulo;
            }
            set {
                this._titulo = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public decimal PorcentajeAfectacion {
            get {
                return this._porcentajeAfectacion;
            }
            set {
                this._porcentajeAfectacion = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public PorcentajeAfectacionIVAeIRPFType PorcentajeAfectacionIVAeIRPF {
            get {
                return this._porcentajeAfectacionIVAeIRPF;
            }
            set {
                this._porcentajeAfectacionIVAeIRPF = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ValorAmortizableInicial {
            get {
                return this._valorAmortizableInicial;
            }
            set {
                this._valorAmortizableInicial = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public SistemaAmortizacionEnum SistemaAmortizacion {
            get {
                return this._sistemaAmortizacion;
            }
            set {
                this._sistemaAmortizacion = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string AmortizacionAcumulada31DiciEjercicioAnt {
            get {
                return this._amortizacionAcumulada31DiciEjercicioAnt;
            }
            set {
                this._amortizacionAcumulada31DiciEjercicioAnt = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable=true)]
    public class BienesRegularizacionAnualType {
        
        private System.Collections.Generic.List<BienRegularizacionAnualType> _bienRegularizacionAnual;
        
        [System.Xml.Serialization.XmlElementAttribute("BienRegularizacionAnual", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public System.Collections.Generic.List<BienRegularizacionAnualType> BienRegularizacionAnual {
            get {
                return this._bienRegularizacionAnual;
            }
            set {
                this._bienRegularizacionAnual = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class BienRegularizacionAnualType {
        
        private string _referenciaBien;
        
        private int _prorrataAnoInicio;
        
        private int _prorrataAnualDefinitiva;
        
        private string _regularizacionAnualDeduccion;
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaBien {
            get {
                return this._referenciaBien;
            }
            set {
                this._referenciaBien = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public int ProrrataAnoInicio {
            get {
                return this._prorrataAnoInicio;
            }
            set {
                this._prorrataAnoInicio = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public int ProrrataAnualDefinitiva {
            get {
                return this._prorrataAnualDefinitiva;
            }
            set {
                this._prorrataAnualDefinitiva = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string RegularizacionAnualDeduccion {
            get {
                return this._regularizacionAnualDeduccion;
            }
            set {
                this._regularizacionAnualDeduccion = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable=true)]
    public class GastosConFacturaType {
        
        private System.Collections.Generic.List<GastoConFacturaType> _gasto;
        
        [System.Xml.Serialization.XmlElementAttribute("Gasto", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public System.Collections.Generic.List<GastoConFacturaType> Gasto {
            get {
                return this._gasto;
            }
            set {
                this._gasto = value;
            }
        }
    }
}
