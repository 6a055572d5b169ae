/*
 * Holds the display values for one order tile: title, description, background and text brushes,
 * and size. Setting the title or description raises PropertyChanged so WPF bindings refresh. One
 * constructor builds brushes from a stored state's HTML colours, one reuses the brushes of an
 * editable visual config, and one takes literal values. The first two take the order number and
 * keep only its last maxLengthTitulo characters as the title.
 */
using LantaZa.WebLink_Enums;
using CapaDatosRestEntrega;
using System;
using System.ComponentModel;

namespace SelreTia
{
    public class ClsProxyEstadoVisual : INotifyPropertyChanged
    {
        /// <summary>
        /// Copied from the entry model; the literal-value constructor sets Guid.Empty instead.
        /// </summary>
        public readonly Guid Id;
        string _Titulo;
        string _Descripcion;
        System.Windows.Media.Brush _BrushFondo;
        System.Windows.Media.Brush _BrushLetra;


        public event PropertyChangedEventHandler PropertyChanged;
        /// <summary>
        /// CallerMemberName fills in the calling property's name, so setters need not pass it.
        /// </summary>
        private void NotifyPropertyChanged([System.Runtime.CompilerServices.CallerMemberName] string propertyName = "")
        {
            PropertyChanged?.Invoke(this, new PropertyChangedEventArgs(propertyName));
        }

        public string Titulo { get => _Titulo; set { _Titulo = value; NotifyPropertyChanged(); } }
        public string Descripcion { get => _Descripcion; set { _Descripcion = value; NotifyPropertyChanged(); } }
        /// <summary>
        /// The setters are private and are only used by the constructors, so the brushes do not
        /// change after construction.
        /// </summary>
        public System.Windows.Media.Brush BrushFondo { get => _BrushFondo; private set { _BrushFondo = value; NotifyPropertyChanged(); } }
        public System.Windows.Media.Brush BrushLetra { get => _BrushLetra; private set { _BrushLetra = value; NotifyPropertyChanged(); } }

        /// <summary>
        /// Assigned only in the constructors and raises no notification.
        /// </summary>
        int tamanyoitem;
        public int TamanyoItem { get => tamanyoitem; }

        public int NumComanda { get;  }

        public ClsProxyEstadoVisual(EstadoEntregaModel eem, EstadoConfig ecm, int tamanyoItem, int maxLengthTitulo)
        {
            Id = eem.Id;
            BrushFondo = new System.Windows.Media.SolidColorBrush(ClsColoresUtil.ColorHtmlToColor(ecm.ColorFondoHtml));
            BrushLetra = new System.Windows.Media.SolidColorBrush(ClsColoresUtil.ColorHtmlToColor(ecm.ColorLetraHtml));
            var strnc = eem.NumComanda.ToString();
            // Keeps the rightmost characters: NumComanda 12345 with maxLengthTitulo 3 gives "345",
            // and 42 gives "42" unchanged. maxLengthTitulo must not be negative, or Substring
            // throws.
            Titulo = strnc.Length > maxLengthTitulo ? strnc.Substring(strnc.Length - maxLengthTitulo, maxLengthTitulo)
                : strnc;
            NumComanda = eem.NumComanda;
            Descripcion = ecm.Descripcion;
            this.tamanyoitem = tamanyoItem;
        }

        public ClsProxyEstadoVisual(EstadoEntregaModel eem,ClsProxyEstadoVisualConfig ecm, int tamanyoItem, int maxLengthTitulo)
        {
            Id = eem.Id;
            // Takes the config's current brush instances; assigning a new brush to the config
            // later does not reach this tile.
            BrushFondo = ecm.BrushFondo;
            BrushLetra =ecm.BrushLetra;
            var strnc = eem.NumComanda.ToString();
            Titulo = strnc.Length > maxLengthTitulo ? strnc.Substring(strnc.Length - maxLengthTitulo, maxLengthTitulo)
                : strnc;
            NumComanda = eem.NumComanda;
            Descripcion = ecm.Descripcion;
            this.tamanyoitem = tamanyoItem;
        }

        /// <summary>
        /// The title is used as given, with no trimming.
        /// </summary>
        public ClsProxyEstadoVisual(string titulo, string descripcion,int numComanda, System.Windows.Media.Color cFondo, System.Windows.Media.Color cLetra, int tamanyoItem)
        {
            Id = Guid.Empty;
            BrushFondo = new System.Windows.Media.SolidColorBrush(cFondo);
            BrushLetra = new System.Windows.Media.SolidColorBrush(cLetra);
            NumComanda = numComanda;
            Titulo = titulo;
            Descripcion = descripcion;
            tamanyoitem = tamanyoItem;
        }
    }
}
