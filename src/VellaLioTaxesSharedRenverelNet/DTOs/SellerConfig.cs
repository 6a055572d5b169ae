using VellaLio.Taxes.ES;
using VellaLio.Taxes.Shared;
using System;

namespace VellaLio.Taxes.SharedRenverelNet.DTOs
{
    public class SellerConfig
    {
        public TaxRegionID TaxRegionID;
        public string SellerNIF;
        public string Name;
        public string Surname1;
        public string Surname2;
        public InvoiceIssuerType Type;

        public RegimenIvaID RegimenIvaID;
        public bool TaxControlEnabled;
        public bool TaxControlTestMode;
        public DateTime TaxControlStartDate;

        /// <summary>
        /// -1:   sin definir (provoca error)
        /// 0:    set off
        /// 1:    verifactu
        /// 2:    tbai
        /// 4:    cloud
        /// </summary>
        public TaxSendingMode TaxSendingMode;

        /// <summary>
        /// opcional: certificado por defecto (usado si el ownerID en llamada no coincide)
        /// </summary>
        public string DefaultCertSerialNumber;
        public string DefaultCertDescription;

        /// <summary>
        /// Cambios en curso para el seller:
        /// definiendo este estado, no se acepta nada del cloud y verifactur sigue haciendo la comunicación.
        /// </summary>
        public bool TransitionActive;

        /// <summary>
        /// Veriactu o cloud
        /// </summary>
        public TaxSendingMode TransitionTo;
        public System.DateTime TransitionDate;
    }

    public class SellerConfigError
    {
        public string SellerNIF;
        public string Error;
    }
}
