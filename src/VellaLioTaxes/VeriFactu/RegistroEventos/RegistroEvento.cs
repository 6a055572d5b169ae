using System;
using System.Xml.Serialization;

namespace VellaLio.Taxes.Verifactu.RegistroEventos
{
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType = true, Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/EventosSIF.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/EventosSIF.xsd", IsNullable = false)]
    [System.ComponentModel.DesignerCategory("code")]
    public class RegistroEvento
    {

        private VersionType _iDVersion;

        private EventoType _evento;

        public VersionType IDVersion
        {
            get
            {
                return this._iDVersion;
            }
            set
            {
                this._iDVersion = value;
            }
        }

        public EventoType Evento
        {
            get
            {
                return this._evento;
            }
            set
            {
                this._evento = value;
            }
        }
    }
}
