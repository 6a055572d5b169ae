/*
 * Holds the Spanish user-facing texts for the menu screens and lets a language swap them. Each
 * text lives in a private field that starts as a Spanish literal and is read through a get-only
 * property. CargarTraducciones overwrites each field with the result of
 * ConfiguracionTraducciones.DameTraduccion, called with the field's current text, a numeric string
 * key and the language code. Properties read before CargarTraducciones return the literals, and
 * properties read after it return whatever DameTraduccion gave back. The ten waiter-call messages
 * also keep a fixed default, so their public getters can tell whether a translation replaced it.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public class RecursosCarta: IRecursosTraducidos
    {
        /// <summary>
        /// These fields have no setters; CargarTraducciones is the only code after initialisation
        /// that changes them, and it passes each one's current value to DameTraduccion before
        /// reassigning it.
        /// </summary>
        private string _MensajeDeBienvenida = "¡Bienvenido!";
        private string _NombrePestanyaArticulos = "Artículos";
        private string _NombrePestanyaPlatosDeMenu = "Platos de Menú";
        private string _PalabraAlergenos = "Alérgenos";
        private string _PalabraInformacionAdicional = "Información Adicional";
        private string _ItemAgregadoCorrectamenteAComanda_Cabecera = "Artículo agregado correctamente.";
        private string _TextoSeleccionPlatos = "Selección de platos";
        private string _MensajeFaltanPlatosPorSeleccionar = "Por favor, seleccione un plato de cada grupo antes de continuar.";
        private string _TextoVerCarta = "Ver Carta";
        private string _TextoComentariosAdicionales = "Comentarios adicionales";
        private string _TextoSuplementosAdicionales = "Suplementos adicionales";
        private string _TextoErrorCargandoDatosGeolocalizacion = "Error cargando los datos de geolocalización.";
        private string _TextoErrorCargandoDatosDelEstablecimiento = "Error cargando los datos del establecimiento.";
        private string _TextoErrorCargandoDatosAplicacíon = "Error cargando los datos de la aplicación.";
        private string _TextoCamarero = "Camarero";
        private string _TextoLlamarAlCamarero = "Llamar al camarero";
        private string _TextolCamareroVaASerLlamado = "Está a punto de llamar al camarero";
        private string _TextoCamareroHaSidoLlamado = "El camarero ha sido llamado";
        private string _TextoLlamandoAlCamarero = "Estamos llamando al camarero, un momento por favor ... ";
        private string _TextoDesgloseDeLaSeleccion = "Desglose de la selección";

        /// <summary>
        /// These fixed defaults are never reassigned. They are the reference values that the
        /// Mensaje*_LlamandoAlCamarero getters compare against to decide whether a message was
        /// actually customised.
        /// </summary>
        private string _Mensaje1_LlamandoAlCamarero_PorDefecto  = "Llamar al camarero: Mensaje personalizado 1";
        private string _Mensaje2_LlamandoAlCamarero_PorDefecto  = "Llamar al camarero: Mensaje personalizado 2";
        private string _Mensaje3_LlamandoAlCamarero_PorDefecto  = "Llamar al camarero: Mensaje personalizado 3";
        private string _Mensaje4_LlamandoAlCamarero_PorDefecto  = "Llamar al camarero: Mensaje personalizado 4";
        private string _Mensaje5_LlamandoAlCamarero_PorDefecto  = "Llamar al camarero: Mensaje personalizado 5";
        private string _Mensaje6_LlamandoAlCamarero_PorDefecto  = "Llamar al camarero: Mensaje personalizado 6";
        private string _Mensaje7_LlamandoAlCamarero_PorDefecto  = "Llamar al camarero: Mensaje personalizado 7";
        private string _Mensaje8_LlamandoAlCamarero_PorDefecto  = "Llamar al camarero: Mensaje personalizado 8";
        private string _Mensaje9_LlamandoAlCamarero_PorDefecto  = "Llamar al camarero: Mensaje personalizado 9";
        private string _Mensaje10_LlamandoAlCamarero_PorDefecto = "Llamar al camarero: Mensaje personalizado 10";


        /// <summary>
        /// The empty initialisers do not last: the constructor replaces each of them with the
        /// matching default before any property can be read.
        /// </summary>
        private string _Mensaje1_LlamandoAlCamarero  = "";
        private string _Mensaje2_LlamandoAlCamarero  = "";
        private string _Mensaje3_LlamandoAlCamarero  = "";
        private string _Mensaje4_LlamandoAlCamarero  = "";
        private string _Mensaje5_LlamandoAlCamarero  = "";
        private string _Mensaje6_LlamandoAlCamarero  = "";
        private string _Mensaje7_LlamandoAlCamarero  = "";
        private string _Mensaje8_LlamandoAlCamarero  = "";
        private string _Mensaje9_LlamandoAlCamarero  = "";
        private string _Mensaje10_LlamandoAlCamarero = "";


        /// <summary>
        /// Copies each default into its working field so that, straight after construction, a
        /// working field equals its default. For example, _Mensaje3_LlamandoAlCamarero holds
        /// "Llamar al camarero: Mensaje personalizado 3", Mensaje3_LlamandoAlCamarero therefore
        /// returns "", and the same literal is what CargarTraducciones later hands to
        /// DameTraduccion under key "22".
        /// </summary>
        public RecursosCarta()
        {
            _Mensaje1_LlamandoAlCamarero  = _Mensaje1_LlamandoAlCamarero_PorDefecto ;
            _Mensaje2_LlamandoAlCamarero  = _Mensaje2_LlamandoAlCamarero_PorDefecto ;
            _Mensaje3_LlamandoAlCamarero  = _Mensaje3_LlamandoAlCamarero_PorDefecto ;
            _Mensaje4_LlamandoAlCamarero  = _Mensaje4_LlamandoAlCamarero_PorDefecto ;
            _Mensaje5_LlamandoAlCamarero  = _Mensaje5_LlamandoAlCamarero_PorDefecto ;
            _Mensaje6_LlamandoAlCamarero  = _Mensaje6_LlamandoAlCamarero_PorDefecto ;
            _Mensaje7_LlamandoAlCamarero  = _Mensaje7_LlamandoAlCamarero_PorDefecto ;
            _Mensaje8_LlamandoAlCamarero  = _Mensaje8_LlamandoAlCamarero_PorDefecto ;
            _Mensaje9_LlamandoAlCamarero  = _Mensaje9_LlamandoAlCamarero_PorDefecto ;
            _Mensaje10_LlamandoAlCamarero  = _Mensaje10_LlamandoAlCamarero_PorDefecto ;
        }




        public string MensajeDeBienvenida { get { return _MensajeDeBienvenida; } }
        /// <summary>
        /// Returns the bare tab label with no placeholder, for callers that do their own
        /// formatting.
        /// </summary>
        public string NombrePestanyaArticulos_AntesStringFormat { get { return _NombrePestanyaArticulos; } }
        /// <summary>
        /// Appends "({0})" directly, with no space, so the result is a composite format string. For
        /// example, string.Format(NombrePestanyaArticulos, 3) gives "Artículos(3)" with the
        /// untranslated label. Because the label is read through the _AntesStringFormat property, a
        /// translated label gets the same suffix.
        /// </summary>
        public string NombrePestanyaArticulos { get { return this.NombrePestanyaArticulos_AntesStringFormat + "({0})"; } }
        public string NombrePestanyaPlatosDeMenu_AntesStringFormat { get { return _NombrePestanyaPlatosDeMenu; } }
        /// <summary>
        /// Built the same way as NombrePestanyaArticulos: the label plus "({0})", to be filled with
        /// a count by string.Format.
        /// </summary>
        public string NombrePestanyaPlatosDeMenu { get { return this.NombrePestanyaPlatosDeMenu_AntesStringFormat + "({0})"; } }
        public string PalabraAlergenos { get { return _PalabraAlergenos; } }
        public string PalabraInformacionAdicional { get { return _PalabraInformacionAdicional; } }
        public string ItemAgregadoCorrectamenteAComanda_Cabecera { get { return _ItemAgregadoCorrectamenteAComanda_Cabecera; } }
        public string TextoSeleccionPlatos { get { return _TextoSeleccionPlatos; } }
        public string MensajeFaltanPlatosPorSeleccionar { get { return _MensajeFaltanPlatosPorSeleccionar; } }
        public string TextoVerCarta { get { return _TextoVerCarta; } }
        public string TextoComentariosAdicionales { get { return _TextoComentariosAdicionales; } }
        public string TextoErrorCargandoDatosGeolocalizacion { get { return _TextoErrorCargandoDatosGeolocalizacion; } }
        public string TextoErrorCargandoDatosDelEstablecimiento { get { return _TextoErrorCargandoDatosDelEstablecimiento; } }
        public string TextoErrorCargandoDatosAplicacíon { get { return _TextoErrorCargandoDatosAplicacíon; } }
        public string TextoSuplementosAdicionales { get { return _TextoSuplementosAdicionales; } }

        public string TextoCamarero { get { return _TextoCamarero; } }
        public string TextoLlamarAlCamarero { get { return _TextoLlamarAlCamarero; } }
        public string TextolCamareroVaASerLlamado { get { return _TextolCamareroVaASerLlamado; } }
        public string TextoCamareroHaSidoLlamado { get { return _TextoCamareroHaSidoLlamado; } }
        public string TextoLlamandoAlCamarero { get { return _TextoLlamandoAlCamarero; } }
        public string TextoDesgloseDeLaSeleccion { get { return _TextoDesgloseDeLaSeleccion; } }




        /// <summary>
        /// Returns the working text only when it differs from the fixed default, and "" otherwise,
        /// so callers can treat "" as "no message configured". Trace: after construction both
        /// strings are equal, so the getter returns "". If CargarTraducciones gets back "Traiga la
        /// cuenta" for key "20", the strings differ and that text is returned. If DameTraduccion
        /// returns the default text unchanged, the result is still "". The comparison is by string
        /// content.
        /// </summary>
        public string Mensaje1_LlamandoAlCamarero  { get { if(_Mensaje1_LlamandoAlCamarero  != _Mensaje1_LlamandoAlCamarero_PorDefecto ) { return _Mensaje1_LlamandoAlCamarero ; } else { return ""; } } }
        public string Mensaje2_LlamandoAlCamarero  { get { if(_Mensaje2_LlamandoAlCamarero  != _Mensaje2_LlamandoAlCamarero_PorDefecto ) { return _Mensaje2_LlamandoAlCamarero ; } else { return ""; } } }
        public string Mensaje3_LlamandoAlCamarero  { get { if(_Mensaje3_LlamandoAlCamarero  != _Mensaje3_LlamandoAlCamarero_PorDefecto ) { return _Mensaje3_LlamandoAlCamarero ; } else { return ""; } } }
        public string Mensaje4_LlamandoAlCamarero  { get { if(_Mensaje4_LlamandoAlCamarero  != _Mensaje4_LlamandoAlCamarero_PorDefecto ) { return _Mensaje4_LlamandoAlCamarero ; } else { return ""; } } }
        public string Mensaje5_LlamandoAlCamarero  { get { if(_Mensaje5_LlamandoAlCamarero  != _Mensaje5_LlamandoAlCamarero_PorDefecto ) { return _Mensaje5_LlamandoAlCamarero ; } else { return ""; } } }
        public string Mensaje6_LlamandoAlCamarero  { get { if(_Mensaje6_LlamandoAlCamarero  != _Mensaje6_LlamandoAlCamarero_PorDefecto ) { return _Mensaje6_LlamandoAlCamarero ; } else { return ""; } } }
        public string Mensaje7_LlamandoAlCamarero  { get { if(_Mensaje7_LlamandoAlCamarero  != _Mensaje7_LlamandoAlCamarero_PorDefecto ) { return _Mensaje7_LlamandoAlCamarero ; } else { return ""; } } }
        public string Mensaje8_LlamandoAlCamarero  { get { if(_Mensaje8_LlamandoAlCamarero  != _Mensaje8_LlamandoAlCamarero_PorDefecto ) { return _Mensaje8_LlamandoAlCamarero ; } else { return ""; } } }
        public string Mensaje9_LlamandoAlCamarero  { get { if(_Mensaje9_LlamandoAlCamarero  != _Mensaje9_LlamandoAlCamarero_PorDefecto ) { return _Mensaje9_LlamandoAlCamarero ; } else { return ""; } } }
        /// <summary>
        /// The tenth message follows the same rule as the other nine and is paired with key "29" in
        /// CargarTraducciones.
        /// </summary>
        public string Mensaje10_LlamandoAlCamarero { get { if(_Mensaje10_LlamandoAlCamarero != _Mensaje10_LlamandoAlCamarero_PorDefecto) { return _Mensaje10_LlamandoAlCamarero; } else { return ""; } } }

        
        /// <summary>
        /// Unlike Mensaje1_LlamandoAlCamarero, this returns the working field without comparing it
        /// to the default. Before translation it yields the default literal rather than "", and
        /// after translation it yields whatever DameTraduccion returned.
        /// </summary>
        public string Mensaje1_LlamandoAlCamarero_TraduccionApi  { get { return _Mensaje1_LlamandoAlCamarero ; } } 
        public string Mensaje2_LlamandoAlCamarero_TraduccionApi  { get { return _Mensaje2_LlamandoAlCamarero ; } } 
        public string Mensaje3_LlamandoAlCamarero_TraduccionApi  { get { return _Mensaje3_LlamandoAlCamarero ; } } 
        public string Mensaje4_LlamandoAlCamarero_TraduccionApi  { get { return _Mensaje4_LlamandoAlCamarero ; } } 
        public string Mensaje5_LlamandoAlCamarero_TraduccionApi  { get { return _Mensaje5_LlamandoAlCamarero ; } } 
        public string Mensaje6_LlamandoAlCamarero_TraduccionApi  { get { return _Mensaje6_LlamandoAlCamarero ; } } 
        public string Mensaje7_LlamandoAlCamarero_TraduccionApi  { get { return _Mensaje7_LlamandoAlCamarero ; } } 
        public string Mensaje8_LlamandoAlCamarero_TraduccionApi  { get { return _Mensaje8_LlamandoAlCamarero ; } } 
        public string Mensaje9_LlamandoAlCamarero_TraduccionApi  { get { return _Mensaje9_LlamandoAlCamarero ; } } 
        public string Mensaje10_LlamandoAlCamarero_TraduccionApi { get { return _Mensaje10_LlamandoAlCamarero; } } 


        /// <summary>
        /// Replaces every working text in place with the result of DameTraduccion for codigoIdioma.
        /// Each call's first argument is the field's current value, so a second call receives the
        /// texts the first call produced, not the original literals. The fixed _PorDefecto fields
        /// are never passed or changed here, which keeps the comparison in the Mensaje getters
        /// meaningful.
        /// </summary>
        public void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma)
        {
            // Keys in this class run from "1" to "30". Each key is tied to its field only by this
            // line, so changing a key changes which entry DameTraduccion is asked for.
            _MensajeDeBienvenida                 = config.DameTraduccion(_MensajeDeBienvenida, "1", codigoIdioma);
            _NombrePestanyaArticulos             = config.DameTraduccion(_NombrePestanyaArticulos, "2", codigoIdioma);
            _NombrePestanyaPlatosDeMenu          = config.DameTraduccion(_NombrePestanyaPlatosDeMenu, "3", codigoIdioma);
            _PalabraAlergenos                    = config.DameTraduccion(_PalabraAlergenos, "4", codigoIdioma);
            _PalabraInformacionAdicional         = config.DameTraduccion(_PalabraInformacionAdicional, "5", codigoIdioma);
            _ItemAgregadoCorrectamenteAComanda_Cabecera = config.DameTraduccion(_ItemAgregadoCorrectamenteAComanda_Cabecera, "6", codigoIdioma);
            _TextoSeleccionPlatos                = config.DameTraduccion(_TextoSeleccionPlatos, "7", codigoIdioma);
            _MensajeFaltanPlatosPorSeleccionar   = config.DameTraduccion(_MensajeFaltanPlatosPorSeleccionar, "8", codigoIdioma);
            _TextoVerCarta                       = config.DameTraduccion(_TextoVerCarta, "9", codigoIdioma);
            // Here key "10" goes to the supplements text and key "11" to the comments text, the
            // reverse of their declaration order. Pairing is by explicit key, not by position.
            _TextoSuplementosAdicionales         = config.DameTraduccion(_TextoSuplementosAdicionales, "10", codigoIdioma);
            _TextoComentariosAdicionales         = config.DameTraduccion(_TextoComentariosAdicionales, "11", codigoIdioma);
            _TextoErrorCargandoDatosGeolocalizacion         = config.DameTraduccion(_TextoErrorCargandoDatosGeolocalizacion, "12", codigoIdioma);
            _TextoErrorCargandoDatosDelEstablecimiento      = config.DameTraduccion(_TextoErrorCargandoDatosDelEstablecimiento, "13", codigoIdioma);
            _TextoErrorCargandoDatosAplicacíon              = config.DameTraduccion(_TextoErrorCargandoDatosAplicacíon, "14", codigoIdioma);

            _TextoCamarero               = config.DameTraduccion(_TextoCamarero, "15", codigoIdioma);
            _TextoLlamarAlCamarero       = config.DameTraduccion(_TextoLlamarAlCamarero, "16", codigoIdioma);
            _TextolCamareroVaASerLlamado = config.DameTraduccion(_TextolCamareroVaASerLlamado, "17", codigoIdioma);
            _TextoCamareroHaSidoLlamado  = config.DameTraduccion(_TextoCamareroHaSidoLlamado, "18", codigoIdioma);
            _TextoLlamandoAlCamarero     = config.DameTraduccion(_TextoLlamandoAlCamarero, "19", codigoIdioma);

            // The message fields reach this point holding their defaults, set in the constructor,
            // so the defaults are what DameTraduccion receives for keys "20" to "29".
            _Mensaje1_LlamandoAlCamarero  = config.DameTraduccion(_Mensaje1_LlamandoAlCamarero, "20", codigoIdioma);
            _Mensaje2_LlamandoAlCamarero  = config.DameTraduccion(_Mensaje2_LlamandoAlCamarero, "21", codigoIdioma);
            _Mensaje3_LlamandoAlCamarero  = config.DameTraduccion(_Mensaje3_LlamandoAlCamarero, "22", codigoIdioma);
            _Mensaje4_LlamandoAlCamarero  = config.DameTraduccion(_Mensaje4_LlamandoAlCamarero, "23", codigoIdioma);
            _Mensaje5_LlamandoAlCamarero  = config.DameTraduccion(_Mensaje5_LlamandoAlCamarero, "24", codigoIdioma);
            _Mensaje6_LlamandoAlCamarero  = config.DameTraduccion(_Mensaje6_LlamandoAlCamarero, "25", codigoIdioma);
            _Mensaje7_LlamandoAlCamarero  = config.DameTraduccion(_Mensaje7_LlamandoAlCamarero, "26", codigoIdioma);
            _Mensaje8_LlamandoAlCamarero  = config.DameTraduccion(_Mensaje8_LlamandoAlCamarero, "27", codigoIdioma);
            _Mensaje9_LlamandoAlCamarero  = config.DameTraduccion(_Mensaje9_LlamandoAlCamarero, "28", codigoIdioma);
            _Mensaje10_LlamandoAlCamarero = config.DameTraduccion(_Mensaje10_LlamandoAlCamarero, "29", codigoIdioma);

            // Key "30" is assigned last, after the waiter messages, even though its field is
            // declared earlier.
            _TextoDesgloseDeLaSeleccion                = config.DameTraduccion(_TextoDesgloseDeLaSeleccion, "30", codigoIdioma);
        }

    }
}
