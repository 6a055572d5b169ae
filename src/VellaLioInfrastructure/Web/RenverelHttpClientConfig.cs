/*
 * Holds the HTTP client settings: server and service URIs, timeout, API key and database id
 * name/value pairs, Accept-Language and an optional handler. The string fields default to empty.
 */
using VellaLio.Infrastructure.Traducs;
using VellaLio.Infrastructure.Web;
using System.Net.Security;

namespace VellaLio.Infrastructure.Web {
  public class RenverelHttpClientConfig {
    public string ServerUri = "";
    public string ServiceRelativeUri = "";
    public TimeSpan Timeout;

    public string ApiKeyName = "";
    public string ApiKeyValue = "";

    public string AcceptLanguage = "";

    public HttpClientHandler? HttpClientHandler;
    public string DatabaseIdName = "";
    public string DatabaseIdValue = "";

    public RenverelHttpClientConfig() {
      // The language is taken from the current UI culture when the object is built, e.g. "es-ES",
      // so later culture changes are not picked up.
      AcceptLanguage = System.Globalization.CultureInfo.CurrentUICulture.Name;
    }

    public void DisableCertificateValidation() {
      HttpClientHandler = new HttpClientHandler();
      HttpClientHandler.ServerCertificateCustomValidationCallback = (x, cert, chain, errors) => true;
    }
  }
}
