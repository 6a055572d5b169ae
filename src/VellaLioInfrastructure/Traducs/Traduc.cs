/*
 * Declares Traduc's static string members, each marked with TrX, in two forms. Plain properties
 * are used as they are. Underscore-prefixed properties hold format templates, and each is paired
 * with a method of the same name without the underscore that passes its arguments into the
 * template through string.Format. The StatusCode members are named after HTTP status numbers.
 */
using VellaLio.Infrastructure.Localization;

namespace VellaLio.Infrastructure.Traducs;

[TraducResource("ca,en")]
public class Traduc : TraducBase<Traduc>
{
    /// <summary>
    /// Every TrX attribute in this class carries the same Comment value, whatever the member is.
    /// </summary>
    [TrX(Comment = "Status HTTP")]
    public static string HayUnoOMasErroresValidacion => "";
    [TrX(Comment = "Status HTTP")]
    public static string DireccionCorreoIncorrecta    => "";

    [TrX(Comment = "Status HTTP")]
    public static string _ValorXTieneQueSerMayorQueY => "";

    /// <summary>
    /// value fills placeholder {0} and limit fills {1} in the _ValorXTieneQueSerMayorQueY template.
    /// string.Format throws FormatException if the template refers to {2} or higher.
    /// </summary>
    public static string ValorXTieneQueSerMayorQueY(string value, string limit)
    {
        return string.Format(_ValorXTieneQueSerMayorQueY, value, limit);
    }

    [TrX(Comment = "Status HTTP")]
    public static string _ValorXTieneQueSerMayorIgualQueY => "";

    /// <summary>
    /// This works the same way as ValorXTieneQueSerMayorQueY: value goes to {0} and limit to {1}.
    /// </summary>
    public static string ValorXTieneQueSerMayorIgualQueY(string value, string limit)
    {
        return string.Format(_ValorXTieneQueSerMayorIgualQueY, value, limit);
    }

    [TrX(Comment = "Status HTTP")]
    public static string _LaLongitudMinimaEs => "";

    /// <summary>
    /// Takes a single argument, so the template may only use {0}. For example,
    /// LaLongitudMinimaEs(8) places 8 at {0}.
    /// </summary>
    public static string LaLongitudMinimaEs(int minLength)
    {
        return string.Format(_LaLongitudMinimaEs, minLength);
    }

    [TrX(Comment = "Status HTTP")]
    public static string _LaLongitudMaximaEs => "";

    /// <summary>
    /// This follows the same one-argument pattern as LaLongitudMinimaEs; maxLength fills {0}.
    /// </summary>
    public static string LaLongitudMaximaEs(int maxLength)
    {
        return string.Format(_LaLongitudMaximaEs, maxLength);
    }

    [TrX(Comment = "Status HTTP")]
    public static string _ValorXTieneQueSerMenorQueY => "";

    /// <summary>
    /// value fills {0} and limit fills {1}, following the same two-argument pattern as the other
    /// ValorX methods.
    /// </summary>
    public static string ValorXTieneQueSerMenorQueY(string value, string limit)
    {
        return string.Format(_ValorXTieneQueSerMenorQueY, value, limit);
    }

    [TrX(Comment = "Status HTTP")]
    public static string _ValorXTieneQueSerMenorIgualQueY => "";

    /// <summary>
    /// value fills {0} and limit fills {1} in _ValorXTieneQueSerMenorIgualQueY.
    /// </summary>
    public static string ValorXTieneQueSerMenorIgualQueY(string value, string limit)
    {
        return string.Format(_ValorXTieneQueSerMenorIgualQueY, value, limit);
    }

    /// <summary>
    /// These two properties and the others without an underscore have no paired method and are
    /// returned as they are.
    /// </summary>
    [TrX(Comment = "Status HTTP")]
    public static string                      ElValorNoPuedeSerNuloOVacio => "";
    [TrX(Comment = "Status HTTP")]
    public static string                      ElValorNoPuedeSerNuloOVacioOBlancos => "";

    [TrX(Comment = "Status HTTP")]
    public static string _LaPrecisionXSuperaMaximoY => "";

    /// <summary>
    /// precision fills {0} and maxPrecision fills {1}.
    /// </summary>
    public static string LaPrecisionXSuperaMaximoY(int precision, int maxPrecision)
    {
        return string.Format(_LaPrecisionXSuperaMaximoY, precision, maxPrecision);
    }

    [TrX(Comment = "Status HTTP")]
    public static string _NumDecimalesXSuperaMaximoY => "";

    /// <summary>
    /// The parameters are bytes, so both values range from 0 to 255, and a caller holding int
    /// values must cast them. scale fills {0} and maxScale fills {1}.
    /// </summary>
    public static string NumDecimalesXSuperaMaximoY(byte scale, byte maxScale)
    {
        return string.Format(_NumDecimalesXSuperaMaximoY, scale, maxScale);
    }

    [TrX(Comment = "Status HTTP")]
    public static string ValorNoIncluidoLista     => "";
    [TrX(Comment = "Status HTTP")]
    public static string ElValorNoPuedeSerNulo    => "";
    [TrX(Comment = "Status HTTP")]
    public static string ReglaAsincronaEnValidacionSincrona => "";
    [TrX(Comment = "Status HTTP")]
    public static string TiempoExcedido           => "";
    [TrX(Comment = "Status HTTP")]
    public static string ValorNoPuedeSerNulo      => "";

    [TrX(Comment = "Status HTTP")]
    public static string _MsgStatusCode => "";

    /// <summary>
    /// Accepts any int and does not check whether a matching StatusCodeNNN property exists.
    /// statusCode fills {0}.
    /// </summary>
    public static string MsgStatusCode(int statusCode)
    {
        return string.Format(_MsgStatusCode, statusCode);
    }

    /// <summary>
    /// The 1xx members run from 100 to 103 with no gaps.
    /// </summary>
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode100 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode101 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode102 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode103 => "";
    /// <summary>
    /// The 2xx members run from 200 to 208 with no gaps.
    /// </summary>
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode200 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode201 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode202 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode203 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode204 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode205 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode206 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode207 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode208 => "";
    /// <summary>
    /// The 3xx members run from 300 to 308 with no gaps.
    /// </summary>
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode300 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode301 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode302 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode303 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode304 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode305 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode306 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode307 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode308 => "";
    /// <summary>
    /// The 4xx members run from 400 to 418 without gaps; after that, only the numbers that have a
    /// property follow.
    /// </summary>
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode400 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode401 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode402 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode403 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode404 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode405 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode406 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode407 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode408 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode409 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode410 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode411 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode412 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode413 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode414 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode415 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode416 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode417 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode418 => "";
    /// <summary>
    /// No property exists for 419 or 420, so the 4xx list continues at 421.
    /// </summary>
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode421 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode422 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode423 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode424 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode425 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode426 => "";
    /// <summary>
    /// No property exists for 427, 430 or 432 through 450.
    /// </summary>
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode428 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode429 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode431 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode451 => "";
    /// <summary>
    /// The 5xx members run from 500 to 511 with no gaps.
    /// </summary>
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode500 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode501 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode502 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode503 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode504 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode505 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode506 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode507 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode508 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode509 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode510 => "";
    [TrX(Comment = "Status HTTP")]
    public static string StatusCode511 => "";
}
