/*
 * View model for the settings window. It edits the shared config model from DataProvider and
 * exposes its fields as notifying properties; setters write straight into that model. It also
 * keeps two editable state previews, one for preparation started and one for preparation finished.
 * When grouping by state is off, both previews sit in PreparandoOTodosItems. When it is on, the
 * finished preview appears only in PendienteEntregaItems. CmdGrabar saves the model and then
 * reapplies that arrangement.
 */
using LantaZa.WebLink_Enums;
using CapaDatosRestEntrega;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows;
using System.Windows.Input;
using System.Windows.Media;
using System.Collections.ObjectModel;
using System.Windows.Forms;

namespace SelreTia
{
    class ConfigVM : INotifyPropertyChanged
    {
        public event PropertyChangedEventHandler PropertyChanged;

        private void NotifyPropertyChanged([CallerMemberName] string propertyName = "")
        {
            PropertyChanged?.Invoke(this, new PropertyChangedEventArgs(propertyName));
        }

        public string AppVersionRenverel { get { return "Versión: 32.4+"; } }

        private ClsConfigModel cm;

        /// <summary>
        /// Visible only while grouping by state is on.
        /// </summary>
        public Visibility EntregadoVisibility
        {
            get
            {
                return VisualizacionAgrupadaPorEstados ? Visibility.Visible : Visibility.Collapsed;
            }
        }

        /// <summary>
        /// 1 when grouped and 2 otherwise, matching EntregadoVisibility.
        /// </summary>
        public int PreparandoColspan
        {
            get
            {
                return VisualizacionAgrupadaPorEstados ? 1 : 2;
            }
        }

        ObservableCollection<ClsProxyEstadoVisualConfig> preparandoOTodosItems;
        public ObservableCollection<ClsProxyEstadoVisualConfig> PreparandoOTodosItems { get => preparandoOTodosItems; set { preparandoOTodosItems = value; NotifyPropertyChanged(); } }
        ObservableCollection<ClsProxyEstadoVisualConfig> pendienteEntregaItems;
        public ObservableCollection<ClsProxyEstadoVisualConfig> PendienteEntregaItems { get => pendienteEntregaItems; set { pendienteEntregaItems = value; NotifyPropertyChanged(); } }

        ClsProxyEstadoVisualConfig _EstadoPreparando;
        ClsProxyEstadoVisualConfig _EstadoPendienteEntrega;
        public ClsProxyEstadoVisualConfig EstadoPreparando {
            get => _EstadoPreparando;
            private set
            {
                _EstadoPreparando = value;

                NotifyPropertyChanged();
                
            }
        }

        public ClsProxyEstadoVisualConfig EstadoPendienteEntrega
        {
            get => _EstadoPendienteEntrega;
            private set
            {
                _EstadoPendienteEntrega = value;
                NotifyPropertyChanged();
            }
        }

        public ICommand CmdGrabar { get; private set; }
        public ICommand CmdCargar { get; private set; }

        ClsProxyEstadoVisualConfig _ItemSeleccionado;
        public ClsProxyEstadoVisualConfig ItemSeleccionado { get => _ItemSeleccionado; set { _ItemSeleccionado = value; NotifyPropertyChanged(); } }

        public int TamanyoItem
        {
            get { return cm.AnchoItem; }
            set
            {
                // Raises no notification of its own; it pushes the width into both previews, which
                // notify their bindings.
                if (value != cm.AnchoItem)
                {
                    cm.AnchoItem = value;
                    EstadoPendienteEntrega.TamanyoItem = value;
                    EstadoPreparando.TamanyoItem = value;
                }
            }
        }

        public string Titulo
        {
            get
            {
                return cm.Titulo;
            }
            set
            {
                cm.Titulo = value;
                NotifyPropertyChanged();
                // TamanyoTitulo depends on the title length, so it is notified too. Titulo must
                // not be null, or TamanyoTitulo throws.
                NotifyPropertyChanged(nameof(TamanyoTitulo));
            }
        }

        public bool VisualizacionAgrupadaPorEstados
        {
            get
            {
                return cm.VisualizacionAgrupadaPorEstados;
            }
            set
            {
                cm.VisualizacionAgrupadaPorEstados = value;
                
                NotifyPropertyChanged();
                NotifyPropertyChanged(nameof(EntregadoVisibility));
                NotifyPropertyChanged(nameof(PreparandoColspan));

                // Resetting to just the preparation preview keeps it first. RefrescarEstados then
                // appends the finished preview only when grouping is off, since Count is 1 at that
                // point.
                preparandoOTodosItems.Clear();
                preparandoOTodosItems.Add(EstadoPreparando);
                RefrescarEstados();
            }
        }

        public int MaxLengthTituloEstados
        {
            get { return cm.MaxLengthTituloEstados; }
            set
            {
                // Only 3 to 6 are accepted; any other value, or the current one, is ignored
                // without notification.
                if (value > 2 && value < 7 && value != cm.MaxLengthTituloEstados)
                {
                    cm.MaxLengthTituloEstados = value;
                    NotifyPropertyChanged();
                    EstadoPendienteEntrega.MaxLengthTitulo = value;
                    EstadoPreparando.MaxLengthTitulo = value;
                }
            }
        }

        public int IdPantalla
        {
            get
            {
                // Shows the stored 0-based index as 1-based. The setter clamps at 0, so 2 stores 1
                // and 0 or -5 stores 0. There is no upper check against MaxPantallas.
                return cm.IndexPantallaAlEntrar + 1;
            }
            set
            {
                cm.IndexPantallaAlEntrar = Math.Max(0, value - 1);
                NotifyPropertyChanged();
            }
        }

        int maxPantallas = 1;
        public int MaxPantallas { get { return maxPantallas; } }

        public int TamanyoTitulo { get => Titulo.Length == 0 ? 0 : 120; }

        SolidColorBrush _BrushFondo;
        public System.Windows.Media.Brush BrushFondo
        {
            get => _BrushFondo;
            set
            {
                SolidColorBrush nuevoColor = (SolidColorBrush)value;
                if (value != null && (nuevoColor.Color != _BrushFondo?.Color))
                {
                    _BrushFondo = nuevoColor;

                    cm.ColorFondoHtml = System.Drawing.ColorTranslator.ToHtml(ClsColoresUtil.ColorMediaToColor(nuevoColor.Color));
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
                if (value != null && (nuevoColor.Color != _BrushLetra?.Color))
                {
                    _BrushLetra = nuevoColor;
                    cm.ColorLetraHtml = ClsColoresUtil.ColorMediaToHtml(nuevoColor.Color);
                    NotifyPropertyChanged();
                }
            }
        }

        public ConfigVM()
        {
            cm = DataProvider.Instancia().Config;
            // The screen count is read once, at construction.
            maxPantallas = System.Windows.Forms.Screen.AllScreens.Length;

            // The config must contain both states; Find returns null otherwise, and the wrapper
            // constructor would then fail reading its colours.
            var estEntre = cm.EstadosConfig.Find(x => x.IdEstadoEnum == EnumEstadoEntrega.PreparacionFinalizada);
            var estPreparando = cm.EstadosConfig.Find(x => x.IdEstadoEnum == EnumEstadoEntrega.PreparacionIniciada);

            // Freshly created defaults supply only the default descriptions shown alongside the
            // stored ones.
            var defaultEstos = ConfigIO.CrearEstadosPorDefecto();

            EstadoPendienteEntrega = new ClsProxyEstadoVisualConfig(estEntre, defaultEstos.Find(x => x.IdEstadoEnum == EnumEstadoEntrega.PreparacionFinalizada).Descripcion, cm.MaxLengthTituloEstados);
            EstadoPreparando = new ClsProxyEstadoVisualConfig(estPreparando, defaultEstos.Find(x => x.IdEstadoEnum == EnumEstadoEntrega.PreparacionIniciada).Descripcion, cm.MaxLengthTituloEstados);

            // Replaces the wrappers' built-in default of 100 with the stored width.
            EstadoPendienteEntrega.TamanyoItem= cm.AnchoItem;
            EstadoPreparando.TamanyoItem = cm.AnchoItem;

           PreparandoOTodosItems=new ObservableCollection<ClsProxyEstadoVisualConfig>() { EstadoPreparando };
            PendienteEntregaItems=new ObservableCollection<ClsProxyEstadoVisualConfig>() { EstadoPendienteEntrega };

            CmdGrabar = new CommandHandler(() =>
            {
                DataProvider.Instancia().GrabarConfig(cm);
                RefrescarEstados();
            }, () => true);

            // These go through the setters, which rewrite the model's stored colours in #RRGGBB
            // form.
            BrushFondo = new System.Windows.Media.SolidColorBrush(ClsColoresUtil.ColorHtmlToColor(cm.ColorFondoHtml));
            BrushLetra = new System.Windows.Media.SolidColorBrush(ClsColoresUtil.ColorHtmlToColor(cm.ColorLetraHtml));

            RefrescarEstados();
        }

        /// <summary>
        /// Grouped: the finished preview is removed, or nothing happens if it is absent. Not
        /// grouped: it is added only when the preparation preview is alone, so repeated calls never
        /// duplicate it.
        /// </summary>
        void RefrescarEstados()
        {
            if (cm.VisualizacionAgrupadaPorEstados)
            {
                PreparandoOTodosItems.Remove(EstadoPendienteEntrega);
            }
            else
            {
                if (PreparandoOTodosItems.Count == 1)
                {
                    PreparandoOTodosItems.Add(EstadoPendienteEntrega);
                }
            }
        }
    }


}
