// The delivery monitor's file log, for this ILog; written from
// its caller in SelreTia (EstadosVisualesVM) after CapaUtil's LogEnFichero.
using System;
using System.IO;

namespace VisorEntregaDatos
{
    /// <summary>Appends "time -> message" lines to NombreFichero.log beside the program while active.</summary>
    public class LogEnFichero : ILog
    {
        static readonly object bloqueo = new object();
        readonly string ruta;
        bool activo;

        public LogEnFichero(string nombreFichero)
        {
            ruta = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nombreFichero + ".log");
        }

        public bool Activo => activo;
        public int MaxMensajes { get => -1; set { } }

        public void Activar() { activo = true; }
        public void Desactivar() { activo = false; }
        public void Borrar() { Desactivar(); }

        public void AnyadirMensaje(string Mensaje)
        {
            if (!activo) return;
            try
            {
                lock (bloqueo)
                    File.AppendAllText(ruta, $"{DateTime.Now} -> {Mensaje}{Environment.NewLine}");
            }
            catch (Exception) { }
        }

        public void AnyadirMensaje(string format, params object[] args)
        {
            try { AnyadirMensaje(string.Format(format, args)); }
            catch (FormatException) { AnyadirMensaje(format); }
        }
    }
}
