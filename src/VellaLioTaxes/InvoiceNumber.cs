using System.ComponentModel.DataAnnotations.Schema;
using VellaLio.Infrastructure;
using static VellaLio.Taxes.Resources;

namespace VellaLio.Taxes;

/// <summary>
/// Numero de factura
/// </summary>
/// <param name="Series">Serie de la factura</param>
/// <param name="Number">Numero de factura </param>
/// <param name="Rules">Reglas de número de factura</param>
[ComplexType]
public class InvoiceNumber
{
    private readonly string _series;
    private readonly int _number;
    private readonly InvoiceNumberRules _rules;

    #region Messages

    public static Message NullRules => Message.NewUserError("1", "InvoiceNumberRules es nulo");

    public static Message NullOrEmptySeries => Message.NewUserError("2", "Serie no puede ser null o empty");

    public static Message InvalidCharInSeries(char c) => Message.NewUserError($"3", $"Serie contiene caracter invalido '{c}'");


    public static Message SeriesMaxlengthError => Message.NewUserError("4", "La serie supera la longitud máxima permitida");

    public static Message NumberZeroOrNegative => Message.NewUserError("5", "El número de factura debe ser mayor que cero");

    public static Message NumberMaxlengthError => Message.NewUserError("Id", "El número de factura no puede ser mayor a 20 dígitos");

    #endregion

    /// <summary>
    /// Serie de la factura
    /// </summary>
    public string Series
    {
        get => _series;
        init => _series = value;
    }

    /// <summary>
    /// Numero de factura
    /// </summary>
    public int Number
    {
        get => _number;
        init => _number = value;
    }

    /// <summary>
    /// Reglas de número de factura
    /// </summary>
    public InvoiceNumberRules Rules
    {
        get => _rules;
        init => _rules = value;
    }

    private InvoiceNumber(string series, int number, InvoiceNumberRules rules)
    {
        Series = series;
        Number = number;
        Rules = rules;
    }

    /// <summary>
    /// Factory method
    /// </summary>
    public static Result<InvoiceNumber> Factory(string series, int number, InvoiceNumberRules rules)
    {
        if (rules == null)
        {
            return new ResultBuilder<InvoiceNumber>().Add(NullRules);
        }

        // Validacion del numero de factura
        if (string.IsNullOrEmpty(series))
        {
            return new ResultBuilder<InvoiceNumber>().Add(NullOrEmptySeries);
        }

        foreach (var c in series)
        {
            if (!rules.ValidCharset.Contains(c))
            {
                return new ResultBuilder<InvoiceNumber>().Add(InvalidCharInSeries(c));
            }
        }

        if (series.Length > rules.MaxLengthSeries)
        {
            return new ResultBuilder<InvoiceNumber>().Add(SeriesMaxlengthError);
        }

        if (number <= 0)
        {
            return new ResultBuilder<InvoiceNumber>().Add(NumberZeroOrNegative);
        }

        if (number.ToString().Length > rules.MaxLengthNumber)
        {
            return new ResultBuilder<InvoiceNumber>().Add(NumberMaxlengthError);
        }

        return new ResultBuilder<InvoiceNumber>(new InvoiceNumber(series, number, rules));
    }

    /// <summary>
    /// Retorna el numero de factura en una sola cadena NumSerieFactura
    /// </summary>
    public string UnitaryString =>
        string.Empty + Series + Rules.Separator + Number;

    /// <summary>
    /// Retorna el numero de factura en una sola cadena NumeroFacturaUnitarioURLencode
    /// </summary>
    public string UnitaryStringUrlEncode => System.Web.HttpUtility.UrlEncode(UnitaryString);

}
