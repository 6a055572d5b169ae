/*
 * Wraps one EstadoConfig so a settings screen can edit a state's description and colours.
 * Descripcion reads and writes the wrapped object directly. The brush setters convert the chosen
 * colour back to an HTML string and store it there, so edits change the shared EstadoConfig in
 * place. Titulo is a placeholder of '8' characters whose length follows MaxLengthTitulo.
 * TamanyoItem is only held here, with a default of 100 until a caller sets it.
 */
using LantaZa.WebLink_Enums;
using CapaDatosRestEntrega;
using System.ComponentModel;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Media;

namespace SelreTia
{
    public class ClsProxyEstadoVisualConfig :INotifyPropertyChanged
    {
        /// <summary>
        /// Edited in place; anyone holding the same EstadoConfig sees every change made through
        /// this wrapper.
        /// </summary>
        EstadoConfig mEstadoConfig;
        public EnumEstadoEntrega Id { get { return mEstadoConfig.IdEstadoEnum; } }
        public event PropertyChangedEventHandler PropertyChanged;

        private void NotifyPropertyChanged([CallerMemberName] string propertyName = "")
        {
            PropertyChanged?.Invoke(this, new PropertyChangedEventArgs(propertyName));
        }

        int tamanyoItem=100;
        public int TamanyoItem
        {
            get { return tamanyoItem; }
            set {
                if (tamanyoItem != value)
                {
                    tamanyoItem = value;
                    NotifyPropertyChanged();
                }
            }
        }

        public string Titulo { get; private set; }

        public string Descripcion 
        {
            get { return mEstadoConfig.Descripcion; }
            set { mEstadoConfig.Descripcion = value; NotifyPropertyChanged(); }
        }

        SolidColorBrush _BrushFondo;
        public System.Windows.Media.Brush BrushFondo
        {
            get => _BrushFondo;
            set
            {
                // The value must be a SolidColorBrush or null; null skips the update. The first
                // assignment always applies, because comparing against a null brush yields "not
                // equal".
                SolidColorBrush nuevoColor = (SolidColorBrush)value;
                if (value!=null && (nuevoColor.Color != _BrushFondo?.Color))
                {
                    _BrushFondo = nuevoColor;

                    // Stores the opaque colour as #RRGGBB, the same form ColorMediaToHtml produces
                    // for the text colour.
                    mEstadoConfig.ColorFondoHtml = System.Drawing.ColorTranslator.ToHtml(ClsColoresUtil.ColorMediaToColor(nuevoColor.Color));
                    NotifyPropertyChanged();
                }
            }
        }


        SolidColorBrush _BrushLetra;
        public System.Windows.Media.Brush BrushLetra
        {
            get => _BrushLetra;
            set
            {
                SolidColorBrush nuevoColor = (SolidColorBrush)value;
                if (value != null && (nuevoColor.Color!=_BrushLetra?.Color))
                {
                    _BrushLetra = nuevoColor;
                    mEstadoConfig.ColorLetraHtml = ClsColoresUtil.ColorMediaToHtml(nuevoColor.Color);
                    NotifyPropertyChanged();
                }
            }
        }

        private int maxLengthTitulo=3;

        public int MaxLengthTitulo { 
            get { return maxLengthTitulo; }
            // Value 4 gives Titulo "8888". Only Titulo is notified, and a negative value makes the
            // string constructor throw.
            set { if (maxLengthTitulo != value) { maxLengthTitulo = value; Titulo = new string('8',value); NotifyPropertyChanged(nameof(Titulo)); } }
         }
        public string DescripcionDefecto { get; private set; }

        public ClsProxyEstadoVisualConfig(EstadoConfig ec, string descripcionDefecto, int maxLengthTitulo)
        {
            mEstadoConfig = ec;
            // Assigns the field directly, so the setter's check and notification are skipped;
            // Titulo is therefore built explicitly on the next line.
            this.maxLengthTitulo = maxLengthTitulo;
            Titulo = new string('8',  MaxLengthTitulo);

            DescripcionDefecto = descripcionDefecto;

            // Goes through the setters, so the stored HTML colours are rewritten in the #RRGGBB
            // form.
            BrushFondo = new SolidColorBrush( ClsColoresUtil.ColorHtmlToColor(mEstadoConfig.ColorFondoHtml));
            BrushLetra = new SolidColorBrush(ClsColoresUtil.ColorHtmlToColor(mEstadoConfig.ColorLetraHtml));


        }
    }
}
