/*
 * Search-screen texts with Spanish defaults, exposed through read-only properties backed by
 * mutable fields. CargarTraducciones replaces each field by asking the translation lookup for that
 * field's fixed code in the requested language. It passes the current text as the fallback, so any
 * text without a matching entry keeps its previous value.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public class RecursosBuscador : IRecursosTraducidos
    {
        /// <summary>
        /// The properties only read the fields, so their values change only when CargarTraducciones
        /// runs.
        /// </summary>
        public string LabelFiltroPorTexto => _LabelFiltroPorTexto;
        public string LabelFiltroDepartamentos => _LabelFiltroDepartamentos;
        public string LabelFiltroEntrePrecios => _LabelFiltroEntrePrecios;
        public string LabelFiltroAlergenos => _LabelFiltroAlergenos;
        public string TextoBuscar => _TextoBuscar;
        public string TextoVerFiltros => _TextoVerFiltros;
        public string TextoActivarDesactivarFiltroTexto => _TextoActivarDesactivarFiltroTexto;
        public string TextoActivarDesactivarFiltroDepartamentos => _TextoActivarDesactivarFiltroDepartamentos;
        public string TextoActivarDesactivarFiltroPrecio => _TextoActivarDesactivarFiltroPrecio;
        public string TextoActivarDesactivarFiltroAlergenos => _TextoActivarDesactivarFiltroAlergenos;
        public string TextoNoHayResultadosAMostrar => _TextoNoHayResultadosAMostrar;


        /// <summary>
        /// These defaults are what the properties return until translations are loaded, and what
        /// DameTraduccion receives as the fallback on the first load.
        /// </summary>
        string _LabelFiltroPorTexto = "¿Qué texto quiere buscar?";
        string _LabelFiltroDepartamentos = "¿Qué departamentos quiere visualizar?";
        string _LabelFiltroEntrePrecios = "¿Entre qué precios quiere buscar?";
        string _LabelFiltroAlergenos = "¿Qué alérgenos tenemos que excluir?";
        string _TextoBuscar = "Buscar";
        string _TextoVerFiltros = "Filtros";
        string _TextoActivarDesactivarFiltroTexto = "Activar / Desactivar Filtro por Texto";
        string _TextoActivarDesactivarFiltroDepartamentos = "Activar / Desactivar Filtro por Departamentos";
        string _TextoActivarDesactivarFiltroPrecio = "Activar / Desactivar Filtro por Precio";
        string _TextoActivarDesactivarFiltroAlergenos = "Activar / Desactivar Filtro por Alérgenos";
        string _TextoNoHayResultadosAMostrar = "No hay resultados a mostrar";
        
        /// <summary>
        /// Each field is paired with its own code string, passed as the translation code. Because a
        /// field's current value is the fallback, loading one language and then another that lacks
        /// an entry keeps the first language's text. For example, after loading a language with
        /// entry 354, a later language without 354 still shows that first translation instead of
        /// Buscar. A null config throws NullReferenceException on the first lookup.
        /// </summary>
        public void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma)
        {
            _LabelFiltroPorTexto = config.DameTraduccion(_LabelFiltroPorTexto, "350", codigoIdioma);
            _LabelFiltroDepartamentos = config.DameTraduccion(_LabelFiltroDepartamentos, "351", codigoIdioma);
            _LabelFiltroEntrePrecios = config.DameTraduccion(_LabelFiltroEntrePrecios, "352", codigoIdioma);
            _LabelFiltroAlergenos = config.DameTraduccion(_LabelFiltroAlergenos, "353", codigoIdioma);
            _TextoBuscar = config.DameTraduccion(_TextoBuscar, "354", codigoIdioma);
            _TextoVerFiltros = config.DameTraduccion(_TextoVerFiltros, "355", codigoIdioma);
            _TextoActivarDesactivarFiltroTexto = config.DameTraduccion(_TextoActivarDesactivarFiltroTexto, "356", codigoIdioma);
            _TextoActivarDesactivarFiltroDepartamentos = config.DameTraduccion(_TextoActivarDesactivarFiltroDepartamentos, "357", codigoIdioma);
            _TextoActivarDesactivarFiltroPrecio = config.DameTraduccion(_TextoActivarDesactivarFiltroPrecio, "358", codigoIdioma);
            _TextoActivarDesactivarFiltroAlergenos = config.DameTraduccion(_TextoActivarDesactivarFiltroAlergenos, "359", codigoIdioma);
            _TextoNoHayResultadosAMostrar = config.DameTraduccion(_TextoNoHayResultadosAMostrar, "360", codigoIdioma);
        }
    }
}
