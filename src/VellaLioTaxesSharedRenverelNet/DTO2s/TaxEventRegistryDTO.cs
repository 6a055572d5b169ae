using VellaLio.Taxes.Shared;
using System;

namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    public class TaxEventRegistryDTO: IDisposable
    { 
        public int ID;
        public string SellerNIF;                // clave primaria
        public string OwnerID;                  // clave primaria
        public string InstallationID;           // clave primaria
        public bool TestMode;
        public TaxEventType EventType;
        public string DateTimeZone;
        public byte[] XmlZipRegistry;
        public string Hash;

        #region IDisposable Support

        private bool disposedValue = false; // Para detectar llamadas redundantes

        protected virtual void Dispose(bool disposing)
        {
            if (!disposedValue)
            {
                XmlZipRegistry = null;
                Hash = null;
                InstallationID = null;

                disposedValue = true;
            }
        }

        // Este código se agrega para implementar correctamente el patrón descartable.
        public void Dispose()
        {
            // No cambie este código. Coloque el código de limpieza en Dispose (bool disposing) antes.
            Dispose(true);

            GC.SuppressFinalize(this);
        }
        #endregion
    }
}
