/*
 * Lists the current user's certificates usable for tax signing from the personal and AddressBook
 * stores. It keeps those that pass IsValidForTaxSigning at the given time and whose info
 * extraction has no errors. The result is sorted by tax type, then description.
 */
using VellaLio.Infrastructure;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Security.Cryptography.X509Certificates;

namespace VellaLio.Taxes.X509Certificate
{
    public static class X509StoreUtils
    {
        public static List<CertificateInfo> GetTaxCertificates(DateTime now)
        {
            try
            {
                var lista = new List<CertificateInfo>();
                using (var store = new X509Store(StoreName.My, StoreLocation.CurrentUser))
                {
                    store.Open(OpenFlags.ReadOnly);

                    var certs = store.Certificates
                        .Where(c => c.IsValidForTaxSigning(now).IsOK);

                    foreach (var cert in certs)
                    {
                        var rb = cert.GetTaxCertInfoRaw();
                        if (!rb.HasErrors)
                        {
                            lista.Add(rb.Value);
                        }
                    }


                    // This store is opened inside the first using, so both stores stay open until
                    // the list is returned. A certificate held in both stores appears twice.
                    using (var otherStore = new X509Store(StoreName.AddressBook, StoreLocation.CurrentUser))
                    {
                        otherStore.Open(OpenFlags.ReadOnly);

                        var otherCerts = otherStore.Certificates.Where(c => c.IsValidForTaxSigning(now).IsOK);
                        foreach (var cert in otherCerts)
                        {
                            var rb = cert.GetTaxCertInfoRaw();
                            if (!rb.HasErrors)
                            {
                                lista.Add(rb.Value);
                            }
                        }

                        lista = lista.OrderBy(c => c.TaxType).ThenBy(c=>c.Description).ToList();
                        return lista;
                    }
                }
            }
            catch (Exception ex)
            { 
                // Any exception, including a failure to open either store, discards the entries
                // already collected, so callers see no certificates rather than an error.
                return new List<CertificateInfo>();
            }
        }

    }
}
