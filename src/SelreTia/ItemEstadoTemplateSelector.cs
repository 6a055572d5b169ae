/*
 * Chooses the item template from the configuration, not the item: number-only when states are
 * grouped, number plus description when they are not.
 */
using System.Windows;
using System.Windows.Controls;
using CapaDatosRestEntrega;

namespace SelreTia
{
    class ItemEstadoTemplateSelector : DataTemplateSelector
    {
        public DataTemplate SoloNumeroTemplate { get; set; }
        public DataTemplate NumeroDescTemplate { get; set; }

        public override DataTemplate SelectTemplate(object item, DependencyObject container)
        {
            if (!CapaDatosRestEntrega.DataProvider.Instancia().Config.VisualizacionAgrupadaPorEstados)
            {
                return NumeroDescTemplate;
            }

            return SoloNumeroTemplate;
        }
    }
}
