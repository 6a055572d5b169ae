/*
 * File ILog that appends each message as one line, prefixed with local time, to the path given at
 * construction.
 */
using System;
using System.IO;
using VellaLio.Taxes.SharedRenverelNet.Log;

namespace VellaLio.Taxes.SharedRenverelNet.LogUtils
{
    public class LogFichero : ILog
    {
        private string PathFichero;
        public LogFichero(string pathFichero)
        {
            this.PathFichero = pathFichero;
        }

        public void Add(string message)
        {
            try
            {
                message = DateTime.Now.ToString("dd-MM-yyyy HH:mm:ss") + ": " + message + Environment.NewLine;

                // Opens, appends and closes the file on each call, creating it if absent; any
                // failure silently drops the message.
                File.AppendAllText(this.PathFichero, message);
            }
            catch { }
        }
    }
}
