/*
 * Drives the kitchen delivery monitor screen by reading display settings and current order states
 * from the shared DataProvider singleton and turning them into observable card lists for the view.
 * The constructor starts a log, loads the configuration, builds the lists, starts the REST host,
 * and only then registers itself as DataProvider's change listener. RefrescarConfig must run
 * before the lists are built, because the Regenerar methods filter by the state configs it sets.
 * Grouped mode fills two lists, one per state; ungrouped mode puts every card into
 * PreparandoOTodosItems.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows;
using System.Windows.Media;

using LantaZa;
using LantaZa.WebLink_Enums;
using CapaDatosRestEntrega;
using VisorEntregaDatos;
using System.Collections.ObjectModel;
using System.Windows.Input;

namespace SelreTia
{
    // ViewModel para el estado del visor de cocina
    class EstadosVisualesVM : INotifyPropertyChanged, IEstadosModificadosListener
    {
        #region propertychanging
        void NotifyPropertyChanged([CallerMemberName] string propertyName = "")
        {
            PropertyChanged?.Invoke(this, new PropertyChangedEventArgs(propertyName));
        }

        public event PropertyChangedEventHandler PropertyChanged;
        #endregion

        #region variables_vista_o_comportamiento_vista

        /// <summary>
        /// Starts empty, so TamanyoTitulo reads 0 until RefrescarConfig sets a title.
        /// </summary>
        string titulo = "";
        Visibility errorVisibility = Visibility.Collapsed;

        #endregion

        #region colecciones_items
        /// <summary>
        /// In grouped mode this holds the preparing cards; in ungrouped mode it holds every card.
        /// Both collections are replaced rather than edited on each refresh.
        /// </summary>
        ObservableCollection<ClsProxyEstadoVisual> preparandoOTodosItems;
        ObservableCollection<ClsProxyEstadoVisual> pendienteEntregaItems;
        #endregion

        #region variables_logica_negocio
        ILog mLog; // Log

        #endregion

        #region variables_propiedades

        SolidColorBrush _BrushFondo;
        SolidColorBrush _BrushLetra;
        /// <summary>
        /// Starts as true, which matches the default visibility and colspan; SetEstadosAgrupados
        /// sends notifications only when the configured value differs from this.
        /// </summary>
        bool _estadosAgrupados = true;
        ClsProxyEstadoVisualConfig _EstadoPreparando;
        ClsProxyEstadoVisualConfig _EstadoPendienteEntrega;
        /// <summary>
        /// Must stay non-null, because the MsgError setter reads its Length.
        /// </summary>
        string msgError = "";

        #endregion

        #region commands
        public ICommand CmdFinalizar { get; private set; }
        public ICommand CmdClearEstados { get; private set; }
        #endregion

        #region propiedades_rest
        /// <summary>
        /// Created in the constructor, started by IniciarHost and stopped by FinalizarAplicacion.
        /// </summary>
        RestFull_Server Host { get; set; }
        #endregion

        #region propiedades

        public string Titulo
        {
            get
            {
                return titulo;
            }
            // Also notifies TamanyoTitulo, because that value is derived from the title text.
            private set
            {
                titulo = value;
                NotifyPropertyChanged("Titulo");
                NotifyPropertyChanged("TamanyoTitulo");
            }
        }

        public int TamanyoTitulo
        {
            get
            {
                // A non-empty title gets a fixed size of 120; an empty title collapses to 0.
                return titulo.Length > 0 ? 120 : 0;
            }
        }

        public int IndexPantallaAlEntrar
        {
            get
            {
                // Read from the configuration on each call, so after the config window closes it
                // returns the new value.
                return DataProvider.Instancia().Config.IndexPantallaAlEntrar;
            }
        }
        public Visibility ErrorVisibility
        {
            get
            {
                // The null-conditional makes a null message count as no error.
                return (msgError?.Length > 0
                    ? Visibility.Visible
                    : Visibility.Collapsed);
            }
        }

        /// <summary>
        /// Raises change events for the two dependent layout properties only when the mode actually
        /// changes.
        /// </summary>
        void SetEstadosAgrupados(bool value)
        {
            if (_estadosAgrupados != value)
            {
                _estadosAgrupados = value;

                NotifyPropertyChanged("EntregadoVisibility");
                NotifyPropertyChanged("PreparandoColspan");
            }
        }

        // Si los estados están agrupados, mostrar el grid de "Entregado".
        public Visibility EntregadoVisibility
        {
            get
            {
                return (!_estadosAgrupados
                    ? Visibility.Collapsed
                    : Visibility.Visible);
            }
        }

        // Si los estados no están agrupados, hay 1 solo listado con todos los items,
        // por lo que coge todo el espacio del grid. Si lo están, hay items "PREPARANDO"
        // y "ENTREGADO", por lo que coge la mitad del espacio.
        public int PreparandoColspan
        {
            get
            {
                return (!_estadosAgrupados
                    ? 2
                    : 1);
            }
        }

        public string MsgError
        {
            get
            {
                return msgError;
            }
            private set
            {
                // value must not be null, since its Length is read here.
                var lengthMsgAnterior = msgError.Length;
                var lengthMsgNuevo = value.Length;

                // Para que no se dispare el evento en cada pseudoseg.
                if( (lengthMsgNuevo>0 && lengthMsgAnterior==0) ||
                    (lengthMsgNuevo==0 && lengthMsgAnterior>0))
                {
                    // For example, going from "" to "timeout" fires this, while changing "timeout"
                    // to "refused" does not.
                    NotifyPropertyChanged("ErrorVisibility");
                }

                // MsgError itself is notified on any change of text.
                if(msgError != value)
                {
                    msgError = value;
                    NotifyPropertyChanged("MsgError");
                }         
            }
        }

        public SolidColorBrush BrushFondo
        {
            get
            {
                return _BrushFondo;
            }
            private set
            {
                // Compares colors rather than brush instances, because RefrescarConfig builds a
                // new brush every time; an unchanged color raises no notification.
                var colorNuevo = value.Color;
                var colorAnterior = _BrushFondo?.Color;

                if (colorNuevo != colorAnterior)
                {
                    _BrushFondo = value;
                    NotifyPropertyChanged("BrushFondo");
                }
            }
        }

        public SolidColorBrush BrushLetra
        {
            get
            {
                return _BrushLetra;
            }
            private set
            {
                // A null brush is ignored and the previous one is kept.
                if(value != null)
                {
                    var colorNuevo = value.Color;
                    var colorAnterior = _BrushLetra?.Color;

                    if (colorNuevo != colorAnterior)
                    {
                        _BrushLetra = value;
                        NotifyPropertyChanged("BrushLetra");
                    }
                }
            }
        }

        public ClsProxyEstadoVisualConfig EstadoPreparando
        {
            get
            {
                return _EstadoPreparando;
            }
            private set
            {
                _EstadoPreparando = value;
                NotifyPropertyChanged("EstadoPreparando");
            }
        }

        public ClsProxyEstadoVisualConfig EstadoPendienteEntrega
        {
            get
            {
                return _EstadoPendienteEntrega;
            }
            private set
            {
                _EstadoPendienteEntrega = value;
                NotifyPropertyChanged("EstadoPendienteEntrega");
            }
        }

        public ObservableCollection<ClsProxyEstadoVisual> PreparandoOTodosItems
        {
            get
            {
                return preparandoOTodosItems;
            }
            set
            {
                preparandoOTodosItems = value;
                NotifyPropertyChanged("PreparandoOTodosItems");
            }
        }

        public ObservableCollection<ClsProxyEstadoVisual> PendienteEntregaItems
        {
            get
            {
                return pendienteEntregaItems;
            }
            set
            {
                pendienteEntregaItems = value;
                NotifyPropertyChanged("PendienteEntregaItems");
            }
        }
        #endregion

        #region constructores

        /// <summary>
        /// Builds the log, host and commands, then loads config, fills the lists and starts the
        /// host, all before returning.
        /// </summary>
        public EstadosVisualesVM()
        {
            // The log is activated before the host is created, because the host receives it.
            mLog = new LogEnFichero("MonitorEntregas");
            mLog.Activar();

            Host = new RestFull_Server("Servidor estados comanda", mLog);

            CmdFinalizar = new CommandHandler(
                ()=>FinalizarAplicacion(),
                ()=>true);

            // Always executable; it resets the states in DataProvider by passing an empty list.
            CmdClearEstados = new CommandHandler(
                () => { DataProvider.Instancia().ResetEstados(new List<LantaZa.EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega>()); },
                () => true);

            // Iniciar proceso de carga de datos para el visor de cocina
            IniciarAplicacion();

            // Registered last, after the first refresh and the host start.
            DataProvider.Instancia().EstadosModificadosListener = this;
        }

        #endregion

        #region metodos

        // Añadir dummy items de prueba
        void populateitems()
        {
            // Requires PreparandoOTodosItems to be non-null, because each sample card is added to
            // it directly.
            int anchoCard = DataProvider.Instancia().Config.AnchoItem;

            PreparandoOTodosItems.Add(new ClsProxyEstadoVisual("123", " corta ", 1, Colors.White, Colors.Black, anchoCard));
            PreparandoOTodosItems.Add(new ClsProxyEstadoVisual("123", " Descripcion larga de pruebas ", 1, Colors.White, Colors.Black, anchoCard));
            PreparandoOTodosItems.Add(new ClsProxyEstadoVisual("1", " corta ", 1, Colors.White, Colors.Black, anchoCard));
            PreparandoOTodosItems.Add(new ClsProxyEstadoVisual("12", " corta ", 1, Colors.White, Colors.Black, anchoCard));
            PreparandoOTodosItems.Add(new ClsProxyEstadoVisual("123", " corta ", 1, Colors.White, Colors.Black, anchoCard));
            PreparandoOTodosItems.Add(new ClsProxyEstadoVisual("1234", " corta ", 1, Colors.White, Colors.Black, anchoCard));
            PreparandoOTodosItems.Add(new ClsProxyEstadoVisual("12345", " corta ", 1, Colors.White, Colors.Black, anchoCard));
            PreparandoOTodosItems.Add(new ClsProxyEstadoVisual("123456", " corta ", 1, Colors.White, Colors.Black, anchoCard));
        }

        /// <summary>
        /// Selects the current states whose IdEstadoEnum matches the preparing config's Id, sorted
        /// by ascending order number; orders 12, 3 and 7 come out as 3, 7, 12. Requires
        /// EstadoPreparando to have been set by RefrescarConfig.
        /// </summary>
        List<ClsProxyEstadoVisual> RegenerarPreparando()
        {
            int anchoCard = DataProvider.Instancia().Config.AnchoItem;
            int maxLengthTitulosEstados = DataProvider.Instancia().Config.MaxLengthTituloEstados;

            var itemscarrito = new List<ClsProxyEstadoVisual>();

            IEnumerable<EstadoEntregaModel> estadocomanda
                = from x
                  in DataProvider.Instancia().ListEstadosActuales
                  where x.IdEstadoEnum == _EstadoPreparando.Id
                  orderby x.NumComanda ascending
                  select x;

            foreach (var pedido in estadocomanda)
            {
                // A state whose card cannot be built (InvalidOperationException) is left out, and
                // the remaining cards still display.
                try
                {
                    itemscarrito.Add(
                        new ClsProxyEstadoVisual(pedido, _EstadoPreparando, anchoCard, maxLengthTitulosEstados));
                }
                catch (InvalidOperationException) { }
            }

            return itemscarrito;
        }

        /// <summary>
        /// Works like RegenerarPreparando, but uses the pending-delivery state config.
        /// </summary>
        List<ClsProxyEstadoVisual> RegenerarPendientesEntrega()
        {
            var itemscarrito = new List<ClsProxyEstadoVisual>();

            int anchoCard = DataProvider.Instancia().Config.AnchoItem;
            int maxLengthTitulosEstados = DataProvider.Instancia().Config.MaxLengthTituloEstados;

            IEnumerable<EstadoEntregaModel> estadocomanda
                = from x
                  in DataProvider.Instancia().ListEstadosActuales
                  where x.IdEstadoEnum == _EstadoPendienteEntrega.Id
                  orderby x.NumComanda ascending
                  select x;

            foreach (var pedido in estadocomanda)
            {
                try
                {
                    itemscarrito.Add(
                        new ClsProxyEstadoVisual(pedido, _EstadoPendienteEntrega, anchoCard, maxLengthTitulosEstados));
                }
                catch (InvalidOperationException) { }
            }

            return itemscarrito;
        }

        /// <summary>
        /// Pending cards come first, then preparing ones, and each block is sorted on its own:
        /// pending 9 with preparing 2 and 5 gives 9, 2, 5.
        /// </summary>
        List<ClsProxyEstadoVisual> RegenerarEstadosVisualesActuales()
        {
            var itemscarrito = new List<ClsProxyEstadoVisual>();

            itemscarrito.AddRange(RegenerarPendientesEntrega());
            itemscarrito.AddRange(RegenerarPreparando());

            return itemscarrito;
        }

        // Refrescar visualizacion de los cuadros del visor de cocina
        public void RefrescarVisualizacion()
        {
            // Runs synchronously on the UI thread, so the bound collections are created and
            // changed there even when this method is called from another thread.
            Application.Current.Dispatcher.Invoke(() =>
            {
                if (_estadosAgrupados)
                {
                    var items = RegenerarPreparando();

                    // The old collection is emptied before it is replaced, so a binding still
                    // holding it shows no stale cards.
                    preparandoOTodosItems?.Clear();
                    PreparandoOTodosItems = new ObservableCollection<ClsProxyEstadoVisual>(items);

                    items = RegenerarPendientesEntrega();

                    pendienteEntregaItems?.Clear();
                    PendienteEntregaItems = new ObservableCollection<ClsProxyEstadoVisual>(items);
                }
                else
                {
                    // Ungrouped mode leaves PendienteEntregaItems as it was, because its grid is
                    // collapsed in this mode; only the single full list is rebuilt.
                    var items = RegenerarEstadosVisualesActuales();

                    preparandoOTodosItems?.Clear();
                    PreparandoOTodosItems = new ObservableCollection<ClsProxyEstadoVisual>(items);
                }
            });
        }

        // Cargar la config y refrescar la pantalla con la config
        public void RefrescarConfig()
        {
            // Both colors are converted from HTML color strings in the configuration.
            BrushFondo
                = new SolidColorBrush(
                    ClsColoresUtil.ColorHtmlToColor(
                        DataProvider.Instancia().Config.ColorFondoHtml));

            BrushLetra
                = new SolidColorBrush(
                    ClsColoresUtil.ColorHtmlToColor(
                        DataProvider.Instancia().Config.ColorLetraHtml));

            Titulo = DataProvider.Instancia().Config.Titulo;

            List<EstadoConfig> estadosconfig = DataProvider.Instancia().Config.EstadosConfig;

            // Pending delivery maps to PreparacionFinalizada and preparing maps to
            // PreparacionIniciada; Find yields null if a state is missing from the configuration.
            var estadopendienteentrega = estadosconfig.Find(x => x.IdEstadoEnum == EnumEstadoEntrega.PreparacionFinalizada);

            var estadopreparando = estadosconfig.Find(x => x.IdEstadoEnum == EnumEstadoEntrega.PreparacionIniciada);

            EstadoPendienteEntrega = new ClsProxyEstadoVisualConfig(estadopendienteentrega, "", 0);
            EstadoPreparando = new ClsProxyEstadoVisualConfig(estadopreparando, "", 0);

            // The mode is set before rebuilding, so RefrescarVisualizacion fills the lists for the
            // new mode.
            SetEstadosAgrupados(DataProvider.Instancia().Config.VisualizacionAgrupadaPorEstados);

            RefrescarVisualizacion();
        }

        // Inicia proceso para cargar datos de la comanda
        void IniciarAplicacion()
        {
            // Configuration goes first, so the lists and state configs exist before the host
            // starts.
            RefrescarConfig();

            IniciarHost();
        }

        // Inicia el host (la "escucha" de datos "Post" de comandos que limpian estados)
        void IniciarHost()
        {
            // Clears any earlier error before a new start attempt.
            MsgError = "";

            // Configuraciones previas
            try
            {
                // If configuring throws, the host is not started and MsgError stays empty.
                Host.Configuracion();
            }
            catch (Exception) { return; }

            try
            {
                // A non-empty result from Iniciar is shown as the error message, the result is
                // logged in every case, and any exception is swallowed.
                string resultado = Host.Iniciar();

                if (resultado?.Length > 0)
                {
                    MsgError = resultado;
                }

                mLog.AnyadirMensaje(resultado);
            }
            catch (Exception) { }
        }

        void FinalizarAplicacion()
        {
            // The host is stopped and its result logged before the log is deactivated.
            mLog.AnyadirMensaje(Host.Parar());

            mLog.Desactivar();
        }
        #endregion
    }
}
