/*
 * Console ILog that prefixes each message with local time as dd-MM-yyyy HH:mm:ss and swallows any
 * write exception, so logging never throws.
 */
using System;
using VellaLio.Taxes.SharedRenverelNet.Log;

namespace VellaLio.Taxes.SharedRenverelNet.LogUtils
{
    public class LogConsola : ILog
    {
        public void Add(string message)
        {
            try
            {
                Console.WriteLine(DateTime.Now.ToString("dd-MM-yyyy HH:mm:ss") + ": " + message);
            }
            catch { }
        }
    }
}
