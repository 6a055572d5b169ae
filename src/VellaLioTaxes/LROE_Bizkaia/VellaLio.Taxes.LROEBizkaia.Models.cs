namespace VellaLio.Taxes.LROE_Bizkaia {
    using System.Xml.Serialization;
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class GastoConFacturaType {
        
        private DocumentoPersonaType _emisorFacturaRecibida;

        private CabeceraFacturaGastosRecibidasType _cabeceraFactura;

        private DatosFacturaGastoType _datosFactura;

        private System.Collections.Generic.List<DetalleRentaIVAGastoType> _rentaIVA;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public DocumentoPersonaType EmisorFacturaRecibida {
            get {
                return _emisorFacturaRecibida;
            }
            set {
                _emisorFacturaRecibida = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public CabeceraFacturaGastosRecibidasType CabeceraFactura {
            get {
                return _cabeceraFactura;
            }
            set {
                _cabeceraFactura = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public DatosFacturaGastoType DatosFactura {
            get {
                return _datosFactura;
            }
            set {
                _datosFactura = value;
            }
        }

        [System.Xml.Serialization.XmlArrayAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        [System.Xml.Serialization.XmlArrayItemAttribute("DetalleRentaIVA", Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public System.Collections.Generic.List<DetalleRentaIVAGastoType> RentaIVA {
            get {
                return _rentaIVA;
            }
            set {
                _rentaIVA = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class DatosFacturaGastoType {
        
        private string _descripcionOperacion;

        private System.Collections.Generic.List<IDDetalleFacturaType> _detallesFactura;

        private System.Collections.Generic.List<IDClaveGastoType> _claves;

        private string _importeTotalFactura;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public string DescripcionOperacion {
            get {
                return _descripcionOperacion;
            }
            set {
                _descripcionOperacion = value;
            }
        }

        [System.Xml.Serialization.XmlArrayAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        [System.Xml.Serialization.XmlArrayItemAttribute("IDDetalleFactura", Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public System.Collections.Generic.List<IDDetalleFacturaType> DetallesFactura {
            get {
                return _detallesFactura;
            }
            set {
                _detallesFactura = value;
            }
        }

        [System.Xml.Serialization.XmlArrayAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        [System.Xml.Serialization.XmlArrayItemAttribute("IDClave", Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public System.Collections.Generic.List<IDClaveGastoType> Claves {
            get {
                return _claves;
            }
            set {
                _claves = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public string ImporteTotalFactura {
            get {
                return _importeTotalFactura;
            }
            set {
                _importeTotalFactura = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class DetalleRentaIVAGastoType {
        
        private TerritorioAltaActividadEnum _territorioAltaActividad;

        private string _epigrafe;

        private string _numeroFijoOReferenciaCatastral;

        private BienAfectoIRPFYOIVAEnum _bienAfectoIRPFYOIVA;

        private ConceptoEnum _concepto;

        private string _referenciaBien;

        private SiNoEnum _inversionSujetoPasivo;

        private OperacionRecargoEquivalenciaORegimenSimplificadoEnum _operacionEnRecargoDeEquivalenciaORegimenSimplificado;

        private string _baseImponible;

        private string _tipoImpositivo;

        private string _cuotaIVASoportada;

        private string _cuotaIVADeducible;

        private string _tipoRecargoEquivalencia;

        private string _cuotaRecargoEquivalencia;

        private string _porcentajeCompensacionREAGYP;

        private string _importeCompensacionREAGYP;

        private string _importeGastoIRPF;

        private SiNoEnum _criterioCobrosYPagos;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TerritorioAltaActividadEnum TerritorioAltaActividad {
            get {
                return _territorioAltaActividad;
            }
            set {
                _territorioAltaActividad = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Epigrafe {
            get {
                return _epigrafe;
            }
            set {
                _epigrafe = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string NumeroFijoOReferenciaCatastral {
            get {
                return _numeroFijoOReferenciaCatastral;
            }
            set {
                _numeroFijoOReferenciaCatastral = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public BienAfectoIRPFYOIVAEnum BienAfectoIRPFYOIVA {
            get {
                return _bienAfectoIRPFYOIVA;
            }
            set {
                _bienAfectoIRPFYOIVA = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public ConceptoEnum Concepto {
            get {
                return _concepto;
            }
            set {
                _concepto = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaBien {
            get {
                return _referenciaBien;
            }
            set {
                _referenciaBien = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public SiNoEnum InversionSujetoPasivo {
            get {
                return _inversionSujetoPasivo;
            }
            set {
                _inversionSujetoPasivo = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public OperacionRecargoEquivalenciaORegimenSimplificadoEnum OperacionEnRecargoDeEquivalenciaORegimenSimplificado {
            get {
                return _operacionEnRecargoDeEquivalenciaORegimenSimplificado;
            }
            set {
                _operacionEnRecargoDeEquivalenciaORegimenSimplificado = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string BaseImponible {
            get {
                return _baseImponible;
            }
            set {
                _baseImponible = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string TipoImpositivo {
            get {
                return _tipoImpositivo;
            }
            set {
                _tipoImpositivo = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string CuotaIVASoportada {
            get {
                return _cuotaIVASoportada;
            }
            set {
                _cuotaIVASoportada = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public string CuotaIVADeducible {
            get {
                return _cuotaIVADeducible;
            }
            set {
                _cuotaIVADeducible = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public string TipoRecargoEquivalencia {
            get {
                return _tipoRecargoEquivalencia;
            }
            set {
                _tipoRecargoEquivalencia = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public string CuotaRecargoEquivalencia {
            get {
                return _cuotaRecargoEquivalencia;
            }
            set {
                _cuotaRecargoEquivalencia = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string PorcentajeCompensacionREAGYP {
            get {
                return _porcentajeCompensacionREAGYP;
            }
            set {
                _porcentajeCompensacionREAGYP = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ImporteCompensacionREAGYP {
            get {
                return _importeCompensacionREAGYP;
            }
            set {
                _importeCompensacionREAGYP = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ImporteGastoIRPF {
            get {
                return _importeGastoIRPF;
            }
            set {
                _importeGastoIRPF = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public SiNoEnum CriterioCobrosYPagos {
            get {
                return _criterioCobrosYPagos;
            }
            set {
                _criterioCobrosYPagos = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable=true)]
    public class RentaIVAGastoType {
        
        private System.Collections.Generic.List<DetalleRentaIVAGastoType> _detalleRentaIVA;

        [System.Xml.Serialization.XmlElementAttribute("DetalleRentaIVA", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public System.Collections.Generic.List<DetalleRentaIVAGastoType> DetalleRentaIVA {
            get {
                return _detalleRentaIVA;
            }
            set {
                _detalleRentaIVA = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable=true)]
    public class GastosSinFacturaType {
        
        private System.Collections.Generic.List<GastoSinFacturaType> _gasto;

        [System.Xml.Serialization.XmlElementAttribute("Gasto", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public System.Collections.Generic.List<GastoSinFacturaType> Gasto {
            get {
                return _gasto;
            }
            set {
                _gasto = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class GastoSinFacturaType {
        
        private DocumentoPersonaType _contraparteDeclaradaProveedora;

        private string _fechaOperacion;

        private IDFacturaType _iDFacturaPeriodificar;

        private RentaGastosLineaType _renta;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public DocumentoPersonaType ContraparteDeclaradaProveedora {
            get {
                return _contraparteDeclaradaProveedora;
            }
            set {
                _contraparteDeclaradaProveedora = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public string FechaOperacion {
            get {
                return _fechaOperacion;
            }
            set {
                _fechaOperacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public IDFacturaType IDFacturaPeriodificar {
            get {
                return _iDFacturaPeriodificar;
            }
            set {
                _iDFacturaPeriodificar = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public RentaGastosLineaType Renta {
            get {
                return _renta;
            }
            set {
                _renta = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class RentaGastosLineaType {
        
        private TerritorioAltaActividadEnum _territorioAltaActividad;

        private string _epigrafe;

        private string _numeroFijoOReferenciaCatastral;

        private ConceptoEnum _concepto;

        private int _linea;

        private string _referenciaBien;

        private string _importeGastoIRPF;

        private SiNoEnum _criterioCobrosYPagos;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TerritorioAltaActividadEnum TerritorioAltaActividad {
            get {
                return _territorioAltaActividad;
            }
            set {
                _territorioAltaActividad = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Epigrafe {
            get {
                return _epigrafe;
            }
            set {
                _epigrafe = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string NumeroFijoOReferenciaCatastral {
            get {
                return _numeroFijoOReferenciaCatastral;
            }
            set {
                _numeroFijoOReferenciaCatastral = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public ConceptoEnum Concepto {
            get {
                return _concepto;
            }
            set {
                _concepto = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public int Linea {
            get {
                return _linea;
            }
            set {
                _linea = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaBien {
            get {
                return _referenciaBien;
            }
            set {
                _referenciaBien = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public string ImporteGastoIRPF {
            get {
                return _importeGastoIRPF;
            }
            set {
                _importeGastoIRPF = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public SiNoEnum CriterioCobrosYPagos {
            get {
                return _criterioCobrosYPagos;
            }
            set {
                _criterioCobrosYPagos = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable=true)]
    public class BienesInversionType {
        
        private System.Collections.Generic.List<BienInversionType> _bien;

        [System.Xml.Serialization.XmlElementAttribute("Bien", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public System.Collections.Generic.List<BienInversionType> Bien {
            get {
                return _bien;
            }
            set {
                _bien = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class BienInversionType {
        
        private string _identificacionBien;

        private string _fechaInicioUtilizacion;

        private int _prorrataAnualDefinitiva;

        private string _regularizacionAnualDeduccion;

        private EntregaBienesInversionPeriodoRegularizacionType _entregaBienesInversionPeriodoRegularizacion;

        private OtraInfTrascendenciaTributariaType _otraInformacionTrascendenciaTributaria;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string IdentificacionBien {
            get {
                return _identificacionBien;
            }
            set {
                _identificacionBien = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string FechaInicioUtilizacion {
            get {
                return _fechaInicioUtilizacion;
            }
            set {
                _fechaInicioUtilizacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public int ProrrataAnualDefinitiva {
            get {
                return _prorrataAnualDefinitiva;
            }
            set {
                _prorrataAnualDefinitiva = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string RegularizacionAnualDeduccion {
            get {
                return _regularizacionAnualDeduccion;
            }
            set {
                _regularizacionAnualDeduccion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public EntregaBienesInversionPeriodoRegularizacionType EntregaBienesInversionPeriodoRegularizacion {
            get {
                return _entregaBienesInversionPeriodoRegularizacion;
            }
            set {
                _entregaBienesInversionPeriodoRegularizacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public OtraInfTrascendenciaTributariaType OtraInformacionTrascendenciaTributaria {
            get {
                return _otraInformacionTrascendenciaTributaria;
            }
            set {
                _otraInformacionTrascendenciaTributaria = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class EntregaBienesInversionPeriodoRegularizacionType {
        
        private IDFacturaType _facturaEntrega;

        private string _regularizacionDeduccionEfectuada;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public IDFacturaType FacturaEntrega {
            get {
                return _facturaEntrega;
            }
            set {
                _facturaEntrega = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public string RegularizacionDeduccionEfectuada {
            get {
                return _regularizacionDeduccionEfectuada;
            }
            set {
                _regularizacionDeduccionEfectuada = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class OtraInfTrascendenciaTributariaType {
        
        private string _numRegistroAcuerdoFacturacion;

        private string _referenciaExterna;

        private EntidadSucedidaType _entidadSucedida;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public string NumRegistroAcuerdoFacturacion {
            get {
                return _numRegistroAcuerdoFacturacion;
            }
            set {
                _numRegistroAcuerdoFacturacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public string ReferenciaExterna {
            get {
                return _referenciaExterna;
            }
            set {
                _referenciaExterna = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public EntidadSucedidaType EntidadSucedida {
            get {
                return _entidadSucedida;
            }
            set {
                _entidadSucedida = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable=true)]
    public class TransferenciasPericialesOtrosPJType {
        
        private System.Collections.Generic.List<TransferenciaPericialOtroPJType> _transferenciaPericialOtro;

        [System.Xml.Serialization.XmlElementAttribute("TransferenciaPericialOtro", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public System.Collections.Generic.List<TransferenciaPericialOtroPJType> TransferenciaPericialOtro {
            get {
                return _transferenciaPericialOtro;
            }
            set {
                _transferenciaPericialOtro = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class TransferenciaPericialOtroPJType {
        
        private NIFNIFIVAPersonaType _emisorFactura;

        private string _serieFactura;

        private string _numFactura;

        private string _fechaExpedicionFactura;

        private string _fechaOperacion;

        private NIFNIFIVAPersonaType _declarado;

        private DetalleOpIntracomunitariaTransfPericialesOtrosPJType _detalleOperacion;

        private OtraInformacionTrascendenciaTributariaOpIntraType _otraInformacionTrascendenciaTributaria;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public NIFNIFIVAPersonaType EmisorFactura {
            get {
                return _emisorFactura;
            }
            set {
                _emisorFactura = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string SerieFactura {
            get {
                return _serieFactura;
            }
            set {
                _serieFactura = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string NumFactura {
            get {
                return _numFactura;
            }
            set {
                _numFactura = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string FechaExpedicionFactura {
            get {
                return _fechaExpedicionFactura;
            }
            set {
                _fechaExpedicionFactura = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string FechaOperacion {
            get {
                return _fechaOperacion;
            }
            set {
                _fechaOperacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public NIFNIFIVAPersonaType Declarado {
            get {
                return _declarado;
            }
            set {
                _declarado = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public DetalleOpIntracomunitariaTransfPericialesOtrosPJType DetalleOperacion {
            get {
                return _detalleOperacion;
            }
            set {
                _detalleOperacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public OtraInformacionTrascendenciaTributariaOpIntraType OtraInformacionTrascendenciaTributaria {
            get {
                return _otraInformacionTrascendenciaTributaria;
            }
            set {
                _otraInformacionTrascendenciaTributaria = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class DetalleOpIntracomunitariaTransfPericialesOtrosPJType {
        
        private TipoOperacionIntracomunitariaEnum _tipoOperacion;

        private TipoDeclaradoEnum _claveDeclarado;

        private CountryMiembroType _codigoEstadoMiembroOrigenODestino;

        private int _plazoOperacion;

        private string _descripcionBienes;

        private string _direccionOperador;

        private string _otrasFacturasDocumentacion;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TipoOperacionIntracomunitariaEnum TipoOperacion {
            get {
                return _tipoOperacion;
            }
            set {
                _tipoOperacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TipoDeclaradoEnum ClaveDeclarado {
            get {
                return _claveDeclarado;
            }
            set {
                _claveDeclarado = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public CountryMiembroType CodigoEstadoMiembroOrigenODestino {
            get {
                return _codigoEstadoMiembroOrigenODestino;
            }
            set {
                _codigoEstadoMiembroOrigenODestino = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public int PlazoOperacion {
            get {
                return _plazoOperacion;
            }
            set {
                _plazoOperacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string DescripcionBienes {
            get {
                return _descripcionBienes;
            }
            set {
                _descripcionBienes = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string DireccionOperador {
            get {
                return _direccionOperador;
            }
            set {
                _direccionOperador = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string OtrasFacturasDocumentacion {
            get {
                return _otrasFacturasDocumentacion;
            }
            set {
                _otrasFacturasDocumentacion = value;
            }
        }
    }
}
