using VellaLio.Taxes.Shared;
using System;

namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    public class TaxRegistryDTO : IDisposable
    {
        public int ID;
        public bool Pending;
        public string SellerNIF;                // clave primaria
        public string OwnerID;                  // clave primaria
        public string InstallationID;           // clave primaria
        public FiscalControlVersionID FiscalControlVersionID;
        public bool TestMode;
        public TaxSendingMode TaxSendingMode;

        /// <summary>
        /// Para rastrear datos de peticiones o requerimientos de la aeat sobre los datos generados.
        /// </summary>
        public string RequirementCode;
        public bool IsCanceled;
        public bool DelayedSend;
        public bool ExternalSync;

        /// <summary>
        /// clave primaria
        /// </summary>
        public string InvoiceSeriesNumber;         // Se trata de un    Operacion.CodigoSeriePlusFactura
        public string InvoiceSeries;               // Se trata de un    Operacion.CodigoSerie
        public int InvoiceNumber;               // Se trata de un    Operacion.NumFactura

        public DateTime GenerationDateTime;
        public int GenerationOffsetHours;
        public byte[] XmlZipRegistry;
        public string Hash;
        public string QR;
        public string DocumentIdentifier;
        public string DocumentIdentifierSub1;
        public string DocumentIdentifierSub2;
        public CloudStatus CloudStatus;
        public DateTime CloudPresentationDate;
        public string CloudTrackingCode = "";
        public string CloudErrorCode = "";
        public string CloudErrorMessage = "";
        public string CloudDuplicateId = "";

        public string PreviousDocSeriesNumber;
        public string PreviousDocSeries;
        public int PreviousDocNumber;
        public DateTime PreviousDocIssueDate;
        public string PreviousDocHash;

        public string Corrections;

        /// <summary>
        /// Si en el momento de alta de la entrada existe extension se rellena.
        /// 
        /// Se guarda la serialización:
        /// 
        ///         VerifactuExtension ext = new VerifactuExtension() { Ldo = cmd.LDO, Q = elq };
        ///         XmlSerializer xsfe = new XmlSerializer(typeof(VerifactuExtension));
        ///         xsfe.Serialize(ms, ext);
        ///         
        /// Pero en el tratamiento previo (quizá debido a la existencia de carácteres especiales), siempre se zipea y
        /// se codifica en base64:
        /// 
        ///         // 20/02/2022 - protegemos los valores de una posible inyección (quitamos < y >).
        ///         excepciones.MotivoOCalificacion = excepciones.MotivoOCalificacion.Replace(">", "");
        ///         excepciones.MotivoOCalificacion = excepciones.MotivoOCalificacion.Replace("<", "");
        ///         
        ///         // 15/03/2022 - algunos caracteres especiales como la tilde inversa ` vienen con encode url (%60) por lo que debemos decodificarlo antes
        ///         var elq = Convert.FromBase64String(Uri.UnescapeDataString(cmd.Q));
        ///         Con este tipo de almacenamiento no puede sufrir inyección.
        /// </summary>
        public byte[] Extension;

        #region IDisposable Support

        private bool disposedValue = false; // Para detectar llamadas redundantes

        protected virtual void Dispose(bool disposing)
        {
            if (!disposedValue)
            {
                XmlZipRegistry = null;
                Hash = null;
                QR = null;
                DocumentIdentifier = null;
                DocumentIdentifierSub1 = null;
                DocumentIdentifierSub2 = null;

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

        #endregion IDisposable Support

        /// <summary>
        /// descuento, recargo o bonificación
        /// para documentos en modo VS con diferencia de importes
        /// 
        /// vemos que cuota sea distinta a 0 y el importe es igual al menos
        /// y es lo que informamos en el documento.
        /// </summary>
        public bool FCR;

        /// <summary>
        /// En el caso de FCR=true, debe coincidir con lo que este registro meta en el fichero.
        /// </summary>
        public decimal Importe;

        /// <summary>
        /// En el caso de FCR=true, debe coincidir con lo que este registro meta en el fichero.
        /// </summary>
        public decimal Cuota;
    }
}
