/*
 * Declares the serializable view models for the screens that the server shares with the Controles
 * application (the region names say so). It also declares the commands each screen exposes. The
 * types hold state only and have no methods, so any change to a property name also changes the
 * shape of what is serialized. ArticulosPorDepartamentoViewModel, CartaViewModel and
 * ComandaViewModel derive from AppViewModel and so also carry LlamarAlCamareroCommand. The other
 * view models derive directly from WS_ViewModel and do not. Screens link by holding one another:
 * articles reference a ComandaViewModel and several editors, and the carta references the articles
 * view and a comanda.
 */
using System;
using System.Collections.Generic;
using Newtonsoft.Json;
using System.Windows.Forms;
using CapaUtil;
using CapaUtil.Imprimir;
using CapaUtil.Interfaces;
using WebSocket4Net;
using CapaDatosProcesos;
using CapaDatosProcesos.Perifericos.MonitorOperador;
using CapaDatosProcesos.Perifericos.ImpresoraTicket;
using CapaDatosProcesos.Perifericos.CajonPortamonedas;
using CapaDatosProcesos.Perifericos.LectorBilletes;
using CapaDatosProcesos.Perifericos.Tpv;
using Traducciones;
using CapaDatos;
using ServidorJalsavelnda.Properties;
using CapaDatosProcesos.WebSocketServer_API;
using SuperWebSocket;
using SuperSocket.SocketBase;
using SuperSocket.SocketBase.Config;
using ServidorJalsavelnda;
using CapaDatosProcesos.Jalsavelnda;
namespace ServidorJalsavelnda
{
    /// <summary>
    /// Inherits from AppViewModel, so besides its own commands it exposes LlamarAlCamareroCommand.
    /// Because the class is [Serializable], binary serialization writes every instance field,
    /// private ones included, unless a field is marked NonSerialized.
    /// </summary>
    [Serializable()]
    public class ArticulosPorDepartamentoViewModel : AppViewModel
    {
        /// <summary>
        /// A const is compiled into the type, not stored per instance, so it never appears in
        /// serialized data.
        /// </summary>
        private const int MAX_ARTICULOS_X_DEPARTAMENTO_DEMO = 2;

        /// <summary>
        /// Being readonly, it can only be assigned in its declaration or in a constructor of this
        /// class. It is a public field rather than a property, so callers reach the object
        /// directly.
        /// </summary>
        public readonly ComandaViewModel ComandaViewModel;

        /// <summary>
        /// Unlike the department list in CartaViewModel, this list of data rows is not marked
        /// NonSerialized, so it is part of the serialized state of this view model.
        /// </summary>
        private List<CapaDatos.DsArticulosJalsavelnda.VistaJalsavelndaArticulosPerfilRow> _listaArticulosDataRow;

        /// <summary>
        /// The editor view models below are private, so code outside this class cannot reach them.
        /// </summary>
        private EditorComentariosDeArticuloViewModel _editorComentariosDeArticulo;
        private EditorSuplementosDeArticuloViewModel _editorSuplementosDeArticulo;
        private EditorMenuViewModel _editorMenus;
        private SelectorProporcionDeArticuloViewModel _SelectorProporciones;

        #region Propiedades que se envían a la aplicación Controles.
        private string _nombreDepartamento;
        /// <summary>
        /// Plain pass-through to _nombreDepartamento with no checks, so null or empty names are
        /// stored as given.
        /// </summary>
        public string NombreDepartamento
        {
            get
            {
                return _nombreDepartamento;
            }
            set
            {
                _nombreDepartamento = value;
            }
        }


        private WS_Command _EtiquetaAlergenosClickCommand;
        public WS_Command EtiquetaAlergenosClickCommand { get; set; }

        private WS_Command _DetalleClickCommand;
        public WS_Command DetalleClickCommand { get; set; }
       

        private WS_Command _abrirCommandaCommand;
        public WS_Command AbrirComandaCommand { get; set; }

        private WS_Command _cerrarCommand;
        public WS_Command CerrarComand { get; set; } 
        #endregion


        #region View Models para navegar entre ventanas.
        /// <summary>
        /// Confirmation dialog view model, held privately so only this class can open it.
        /// </summary>
        private SiNoViewModel _siNoViewModel;

        //ViewModel para cerrar mi ventana y abrir la ventana anterior.
        private WS_Command _AbrirSalirViewModelCommand;
        public WS_Command AbrirSalirViewModelCommand { get; set; }
        #endregion
    }

    [Serializable()]
    public class CartaViewModel : AppViewModel
    {
        private const int MAX_DEPARTAMENTOS_LECTURA_DEMO = 3;

        #region Propiedades que se usan en la lectura en el servidor.
        /// <summary>
        /// Server-side link to the articles screen for the department being read.
        /// </summary>
        private ArticulosPorDepartamentoViewModel _articulosPorDepartamentoViewModel;



        /// <summary>
        /// NonSerialized keeps these data rows out of binary serialization of the carta, so after
        /// deserialization this field is null until it is loaded again.
        /// </summary>
        [NonSerialized()]
        private List<CapaDatos.DsArticulosJalsavelnda.VistaJalsavelndaDepartamentosPerfilRow> ListaDepartamentos_Objetos;

        #endregion

        #region Propiedades que se envían a la aplicación Controles.
        private FinalizandoSuComandaViewModel _paginaFinalizando;


        private ComandaViewModel _ComandaViewModel;
        /// <summary>
        /// Not stored: it is read on each access through the static chain
        /// cDatos.oWEBSideModel.EntitySala. If any object in that chain is null, the read throws.
        /// Since it has no backing field, it adds nothing to the serialized state.
        /// </summary>
        public int NumeroDeMesa
        {
            get { return ServidorJalsavelnda.cDatos.oWEBSideModel.EntitySala.Numero; }
        }

        /// <summary>
        /// Read-only from outside, so only code inside CartaViewModel can replace the comanda it
        /// exposes.
        /// </summary>
        public ComandaViewModel ComandaViewModel
        {
            get
            {
                return _ComandaViewModel;
            }

        }

        

        private WS_Command _abrirCommandaCommand;
        public WS_Command AbrirComandaCommand { get; set; }

        private WS_Command _FinalizarComandaCommand;
        public WS_Command FinalizarComandaCommand { get; set; }

        private WS_Command _cerrarCommandaCommand;
        public WS_Command CerrarComandaComand { get; set; }
        #endregion


        #region View Models para navegar entre ventanas.
        private SiNoViewModel _siNoViewModel;

        //ViewModel para cerrar mi ventana y abrir la ventana anterior.
        private WS_Command _AbrirSalirViewModelCommand;
        public WS_Command AbrirSalirViewModelCommand { get; set; }
        #endregion
    }

    [Serializable()]
    public class ComandaViewModel : AppViewModel
    {
        #region View Models para navegar entre ventanas (Mínimo 2 vistas: EditorLiniaDeComandaViewModel y SelectorComensalesViewModel).

        /// <summary>
        /// Region title says this view needs at least this editor and a diners selector to
        /// navigate.
        /// </summary>
        private EditorLiniaDeComandaViewModel _editorLiniaComanda;
        private FinalizandoSuComandaViewModel _paginaFinalizando;
        private SiNoViewModel _siNoViewModel;


        private WS_Command _FinalizarComandaCommand;
        public WS_Command FinalizarComandaCommand { get; set; }

        private WS_Command _cerrarCommandaCommand;
        public WS_Command CerrarComandaComand { get; set; }

        //ViewModel para cerrar mi ventana y abrir la ventana anterior.
        private WS_Command _AbrirSalirViewModelCommand;
        public WS_Command AbrirSalirViewModelCommand { get; set; }
        #endregion
    }


    [Serializable()]
    public class AlergenosViewModel : WS_ViewModel
    {
        /// <summary>
        /// NO has the underlying value 0 and SI has 1.
        /// </summary>
        public enum EnumRespuestaSiNo
        {
            NO,
            SI
        }

        /// <summary>
        /// An unset answer is the enum default, 0, which is NO.
        /// </summary>
        private AlergenosViewModel.EnumRespuestaSiNo _Respuesta;

        public AlergenosViewModel.EnumRespuestaSiNo Respuesta { get  {  return _Respuesta; } set {  _Respuesta = value; } }

        private WS_Command _ResponderCommand;
        public WS_Command ResponderCommand { get; set; }

        private WS_Command _cerrarCommand;
        public WS_Command CerrarComand { get; set; }
    }

    [Serializable()]
    public class EditorMenuViewModel : WS_ViewModel
    {
        private CapaDatos.DsArticulosJalsavelnda.VistaJalsavelndaPlatosMenuPerfilDataTable mdtPlatosMenuParaComanda;
        private List<EditorMenuViewModel.MenuGroup> mListaGrupos;
        /// <summary>
        /// A private nested type that bundles an index, a menu-group row and a view name, visible
        /// only inside EditorMenuViewModel.
        /// </summary>
        private class MenuGroup
        {
            private int Indice;
            private CapaDatos.DsArticulosJalsavelnda.VistaJalsavelndaGruposDeMenuPerfilRow fila;
            private string NombreVista;
        }

        private WS_Command _ConfirmarEdicionMenuCommand;
        public WS_Command ConfirmarEdicionMenuCommand { get; set; }

        private WS_Command _CancelarEdicionMenuCommand;
        public WS_Command CancelarEdicionMenuCommand { get; set; }

        private bool _EdicionAceptada;
        /// <summary>
        /// Read-only outside the class and false by default, so a caller sees false until code
        /// inside EditorMenuViewModel sets the field.
        /// </summary>
        public bool EdicionAceptada { get { return _EdicionAceptada; } }


        private string _NombreArticulo;
        public string NombreArticulo
        {
            get { return _NombreArticulo; }
            set { _NombreArticulo = value; }
        }

        private string _DescripcionAmpliada;
        public string DescripcionAmpliada
        {
            get { return _DescripcionAmpliada; }
            set { _DescripcionAmpliada = value; }
        }

        private WS_Command _EtiquetaAlergenosClickCommand;
        public WS_Command EtiquetaAlergenosClickCommand { get; set; }
    }

    [Serializable()]
    public class DesgloseDeMenuArticuloLectura : WS_ViewModel
    {
        private List<DesgloseDeMenuArticuloLectura.MenuSection> mListaGrupos;
        /// <summary>
        /// A private nested type, so only DesgloseDeMenuArticuloLectura can create or read
        /// sections. Label is the only member exposed outside the section.
        /// </summary>
        private class MenuSection
        {
            private string filtroEtiqueta;
            private string nombreGrupo;
            public string Label { get; set; }
        }


        private string _NombreArticulo;
        public string NombreArticulo
        {
            get { return _NombreArticulo; }
            set { _NombreArticulo = value; }
        }

        private string _Imagen;
        public string Imagen
        {
            get { return _Imagen; }
            set { _Imagen = value; }
        }

        private string _DescripcionAmpliada;
        public string DescripcionAmpliada
        {
            get { return _DescripcionAmpliada; }
            set { _DescripcionAmpliada = value; }
        }

        /// <summary>
        /// A decimal price that is 0 until set.
        /// </summary>
        private decimal _PrecioArticulo;
        public decimal PrecioArticulo
        {
            get { return _PrecioArticulo; }
            set { _PrecioArticulo = value; }
        }

        private WS_Command _EtiquetaAlergenosClickCommand;
        public WS_Command EtiquetaAlergenosClickCommand { get; set; }


        private WS_Command _SalirCommand;
        public WS_Command SalirCommand { get; set; }
    }

    [Serializable()]
    public class DesgloseDeArticuloLectura : WS_ViewModel
    {
        /// <summary>
        /// Private with no accessor, so it can be read or changed only inside this class.
        /// </summary>
        private bool esMenu;
        /// <summary>
        /// Each property here comes before its backing field. Member order has no effect in C#, so
        /// the pairs behave the same as in DesgloseDeMenuArticuloLectura.
        /// </summary>
        public string NombreArticulo
        {
            get { return _NombreArticulo; }
            set { _NombreArticulo = value; }
        }

        private string _NombreArticulo;
        public string Imagen
        {
            get { return _Imagen; }
            set { _Imagen = value; }
        }

        private string _Imagen;
        public string DescripcionAmpliada
        {
            get { return _DescripcionAmpliada; }
            set { _DescripcionAmpliada = value; }
        }

        private string _DescripcionAmpliada;
        public decimal PrecioArticulo
        {
            get { return _PrecioArticulo; }
            set { _PrecioArticulo = value; }
        }

        private decimal _PrecioArticulo;

        private WS_Command _EtiquetaAlergenosClickCommand;
        public WS_Command EtiquetaAlergenosClickCommand { get; set; }

        private WS_Command _SalirCommand;
        public WS_Command SalirCommand { get; set; }
    }

    [Serializable()]
    public class SelectorProporcionDeArticuloViewModel : WS_ViewModel
    {
        /// <summary>
        /// Private string, null until code in this class assigns it.
        /// </summary>
        private string IdPublicoPrimeraProporcion;

        private WS_Command _CerrarSeleccionProporcionCommand;
        public WS_Command CerrarSeleccionProporcionCommand { get; set; }

        private bool _ProporcionConfirmada;
        /// <summary>
        /// Read-only outside the class and false by default, like EdicionAceptada in
        /// EditorMenuViewModel.
        /// </summary>
        public bool ProporcionConfirmada { get { return _ProporcionConfirmada; } }

        private WS_Command _ConfirmarSeleccionProporcionCommand;
        public WS_Command ConfirmarSeleccionProporcionCommand { get; set; }
    }

    [Serializable()]
    public class FinalizandoSuComandaViewModel : WS_ViewModel
    {
        private bool _comandaFinalizada;

        /// <summary>
        /// Plain get/set flag; false until something sets it.
        /// </summary>
        public bool ComandaFinalizada
        {
            get { return _comandaFinalizada; }
            set { _comandaFinalizada = value; }
        }

        /// <summary>
        /// Getter-only over _cerrarComand, declared below it, so callers cannot replace the close
        /// command.
        /// </summary>
        public WS_Command CerrarCommand
        {
            get { return _cerrarComand; }
        }

        private WS_Command _cerrarComand;
    }


    /// <summary>
    /// Base for the main ordering screens. Any view model deriving from it gains
    /// LlamarAlCamareroCommand on top of what WS_ViewModel provides.
    /// </summary>
    [Serializable()]
    public class AppViewModel : WS_ViewModel
    {
        private WS_Command _llamarAlCamareroCommand;
        /// <summary>
        /// Getter-only, so derived classes and callers can read the command but not replace it.
        /// </summary>
        public WS_Command LlamarAlCamareroCommand
        {
            get { return _llamarAlCamareroCommand; }
        }
    }
}
