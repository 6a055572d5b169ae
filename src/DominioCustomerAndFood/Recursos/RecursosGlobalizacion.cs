/*
 * Holds the discount, surcharge and change-language texts (keys 100 to 102) plus formatting
 * helpers for prices, percentages and quantities.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public class RecursosGlobalizacion : IRecursosTraducidos
    {
        public string AbreviaturaDescuento { get { return _AbreviaturaDescuento; } }
        public string AbreviaturaRecargo { get { return _AbreviaturaRecargo; } }
        public string TextoCambiarIdioma { get { return _TextoCambiarIdioma; } }
        /// <summary>
        /// The euro symbol is fixed and is not part of the translation load.
        /// </summary>
        public string SimboloMoneda { get { return "€"; } }

        /// <summary>
        /// string.Format with no provider uses the current culture, so FormatearPrecio(3.5) gives
        /// "3.50€" or "3,50€" depending on it.
        /// </summary>
        public string FormatearPrecio(double precio)
        {
            return string.Format("{0:0.00}{1}", precio, SimboloMoneda);
        }
        /// <summary>
        /// "0.##" drops trailing zeros: 12.5 gives "-12.5%" and 10 gives "-10%"; the sign is
        /// literal, so a negative input yields a double minus.
        /// </summary>
        public string FormatearDescuento(double descuento)
        {
            return string.Format("-{0:0.##}%", descuento);
        }
        public string FormatearRecargo(double descuento)
        {
            return string.Format("+{0:0.##}%", descuento);
        }
        public string FormatearUnidades(double unidades)
        {
            return string.Format("{0:0.00}", unidades);
        }

        public void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma)
        {
            _AbreviaturaDescuento = config.DameTraduccion(_AbreviaturaDescuento, "100", codigoIdioma);
            _TextoCambiarIdioma = config.DameTraduccion(_TextoCambiarIdioma, "101", codigoIdioma);
            _AbreviaturaRecargo = config.DameTraduccion(_AbreviaturaRecargo, "102", codigoIdioma);
        }

        private string _AbreviaturaDescuento = "Dto.";
        private string _TextoCambiarIdioma = "Cambiar idioma";
        private string _AbreviaturaRecargo = "Rec.";
    }
}
