/*
 * Maps HTTP status codes to localized descriptions, and maps codes to message ids and back. A
 * fixed table covers the standard codes, and any other code falls back to a generic formatted
 * text. Message ids are the code with Cadenas.HTTP_ in front of it, and GetStatusFromId strips
 * that prefix to get the number back.
 */
using VellaLio.Infrastructure.Traducs;
using VellaLio.Infrastructure.Web;
using VellaLio.Infrastructure.Eu;

namespace VellaLio.Infrastructure.Web {
  public class RenverelHttpStatusCodes {
    /// <summary>
    /// The values are Func&lt;string&gt; rather than strings, so the text is read from Traduc on
    /// every lookup instead of once when the class is first used. Codes not listed here, such as
    /// 419, 420 or 427, fall through to the generic text.
    /// </summary>
    private static readonly Dictionary<int, Func<string>> HttpStatusCodes = new() {
      { 100, () => Traduc.StatusCode100 },
      { 101, () => Traduc.StatusCode101 },
      { 102, () => Traduc.StatusCode102 },
      { 103, () => Traduc.StatusCode103 },
      { 200, () => Traduc.StatusCode200 },
      { 201, () => Traduc.StatusCode201 },
      { 202, () => Traduc.StatusCode202 },
      { 203, () => Traduc.StatusCode203 },
      { 204, () => Traduc.StatusCode204 },
      { 205, () => Traduc.StatusCode205 },
      { 206, () => Traduc.StatusCode206 },
      { 207, () => Traduc.StatusCode207 },
      { 208, () => Traduc.StatusCode208 },
      { 300, () => Traduc.StatusCode300 },
      { 301, () => Traduc.StatusCode301 },
      { 302, () => Traduc.StatusCode302 },
      { 303, () => Traduc.StatusCode303 },
      { 304, () => Traduc.StatusCode304 },
      { 305, () => Traduc.StatusCode305 },
      { 306, () => Traduc.StatusCode306 },
      { 307, () => Traduc.StatusCode307 },
      { 308, () => Traduc.StatusCode308 },
      { 400, () => Traduc.StatusCode400 },
      { 401, () => Traduc.StatusCode401 },
      { 402, () => Traduc.StatusCode402 },
      { 403, () => Traduc.StatusCode403 },
      { 404, () => Traduc.StatusCode404 },
      { 405, () => Traduc.StatusCode405 },
      { 406, () => Traduc.StatusCode406 },
      { 407, () => Traduc.StatusCode407 },
      { 408, () => Traduc.StatusCode408 },
      { 409, () => Traduc.StatusCode409 },
      { 410, () => Traduc.StatusCode410 },
      { 411, () => Traduc.StatusCode411 },
      { 412, () => Traduc.StatusCode412 },
      { 413, () => Traduc.StatusCode413 },
      { 414, () => Traduc.StatusCode414 },
      { 415, () => Traduc.StatusCode415 },
      { 416, () => Traduc.StatusCode416 },
      { 417, () => Traduc.StatusCode417 },
      { 418, () => Traduc.StatusCode418 },
      { 421, () => Traduc.StatusCode421 },
      { 422, () => Traduc.StatusCode422 },
      { 423, () => Traduc.StatusCode423 },
      { 424, () => Traduc.StatusCode424 },
      { 425, () => Traduc.StatusCode425 },
      { 426, () => Traduc.StatusCode426 },
      { 428, () => Traduc.StatusCode428 },
      { 429, () => Traduc.StatusCode429 },
      { 431, () => Traduc.StatusCode431 },
      { 451, () => Traduc.StatusCode451 },
      { 500, () => Traduc.StatusCode500 },
      { 501, () => Traduc.StatusCode501 },
      { 502, () => Traduc.StatusCode502 },
      { 503, () => Traduc.StatusCode503 },
      { 504, () => Traduc.StatusCode504 },
      { 505, () => Traduc.StatusCode505 },
      { 506, () => Traduc.StatusCode506 },
      { 507, () => Traduc.StatusCode507 },
      { 508, () => Traduc.StatusCode508 },
      { 509, () => Traduc.StatusCode509 },
      { 510, () => Traduc.StatusCode510 },
      { 511, () => Traduc.StatusCode511 }
    };

    /// <summary>
    /// Example: 404 finds its entry and runs the delegate; 499 has no entry, so
    /// Traduc.MsgStatusCode(499) builds the text instead.
    /// </summary>
    public static string GetDescripcion(int statusCode) {
      if (HttpStatusCodes.TryGetValue(statusCode, out var description))
        return description();

      return Traduc.MsgStatusCode(statusCode);
    }


    public static string GetMessageId(int statusCode) {
      return $"{Cadenas.HTTP_}{statusCode}";
    }


    /// <summary>
    /// Returns 0 for null or empty input, and for anything that is not an integer once every
    /// occurrence of the prefix is removed. Example: GetMessageId(503) converts back to 503, while
    /// an unrelated id gives 0, a value no table entry uses.
    /// </summary>
    public static int GetStatusFromId(string id) {
      if (string.IsNullOrEmpty(id)) return 0;
      if (int.TryParse(id.Replace(Cadenas.HTTP_, ""), out var status)) return status;
      return 0;
    }
  }
}
