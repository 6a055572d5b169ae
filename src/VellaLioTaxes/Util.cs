/*
 * Splits a decimal amount among elements in proportion to a value read from each one. Each share
 * is rounded to the requested decimals. Any leftover rounding difference is then spread one
 * smallest unit at a time so that the shares add up exactly to the amount, and the shares are
 * written back through the setter. Only elements with non-zero values on the dominant sign side
 * take part. The positive side is dominant when its total is at least the absolute negative total.
 * Elements outside it never reach the setter.
 */
using System.Linq.Expressions;
using System.Runtime;

namespace VellaLio.Taxes;

internal class Element_x_Factor<T>
{
    public required T Element;
    public required decimal Value;
    public required decimal Factor;
    public required int Orden;
    public required decimal MoneyDist;
}

public static class Util
{
    /// <summary>
    /// The source sequence is enumerated twice and GetValue is called twice per element, so both
    /// must give the same results on each pass.
    /// </summary>
    public static void ProportionalDistribution<T>(decimal valueToDistribute, int nDecimals,
        IEnumerable<T> comparisonElements, Func<T, decimal> GetValue, Action<T, decimal> SetValue)
    {
        var vad = valueToDistribute;
        var gv = GetValue;
        var sv = SetValue;
        var elementos = ObtenerElementosConPesoYOrden(vad, nDecimals, comparisonElements, gv);
        var sumaActual = elementos.Sum(x => x.MoneyDist);
        var totalPendiente = vad - sumaActual;
        if (totalPendiente != 0)
            AplicarAjusteForzado(elementos, totalPendiente, nDecimals);
        elementos.ForEach(x => sv(x.Element, x.MoneyDist));
    }

    private static List<Element_x_Factor<T>> ObtenerElementosConPesoYOrden<T>(
        decimal totalPendiente, int decimales, IEnumerable<T> elementos,
        Func<T, decimal> SelectCalcValue)
    {
        var baseTotalPos = 0m;
        var baseTotalNeg = 0m;

        foreach (var el in elementos)
        {
            var baseVal = SelectCalcValue(el);
            if (baseVal >= 0) baseTotalPos += baseVal;
            else baseTotalNeg += baseVal; // negativo
        }

        // With values 5, 3 and -2, the positive total of 8 dominates the negative total of -2. The
        // denominator is 8 and only 5 and 3 share. With -4 and -1 only, the denominator is -5, so
        // the weights stay positive: 0.8 and 0.2.
        var denominador =
            (baseTotalPos >= -baseTotalNeg) //Si el total absoluto del los portivos es mayor qu el total absoluto de lo negativos
                ? baseTotalPos
                : baseTotalNeg;

        var lista = new List<Element_x_Factor<T>>();
        var orden = 0;
        decimal total = 0;

        foreach (var el in elementos)
        {
            var baseVal = SelectCalcValue(el);
            if (baseVal != 0 && (baseTotalPos >= -baseTotalNeg && baseVal >= 0 ||
                                 baseTotalPos < -baseTotalNeg && baseVal < 0))
            {
                var peso = (denominador != 0)
                    ? (baseVal / denominador)
                    : 0m;

                // Distributing 10 over three equal values with 2 decimals gives 3.33 each, or 9.99
                // in total. The missing 0.01 is later added by AplicarAjusteForzado.
                var valueDist = Math.Round(totalPendiente * peso, decimales, MidpointRounding.AwayFromZero);
                total += valueDist;
                lista.Add(new Element_x_Factor<T>
                {
                    Element = el, Value = baseVal, Factor = peso, Orden = orden, MoneyDist = valueDist
                });
                orden++;
            }
        }

        return lista;
    }

    /// <summary>
    /// Ajuste preciso:
    /// - Ordena de mayor a menor valor base.
    /// - Si falta/sobra dinero, intenta meter/quitar la unidad mínima de los decimales en los registros.
    /// - Bucle hasta 0 diferencia o sin registros.
    /// </summary>
    private static void AplicarAjusteForzado<T>(List<Element_x_Factor<T>> tmpList,
        decimal diferenciaInicial, int decimales)
    {
        // Rounding to the same decimals makes the difference an exact multiple of the unit step,
        // so the loop below reaches zero.
        var diferenciaActual = Math.Round(diferenciaInicial, decimales, MidpointRounding.AwayFromZero);

        // Ordenamos descendentemente por Value y después por Orden
        var listaOrdenada = tmpList
            .OrderByDescending(x => x.Value)
            .ThenBy(x => x.Orden)
            .ToList();

        if (listaOrdenada.Count == 0) return; // no hay nada que ajustar

        // The step is one unit of the last decimal place, for example 0.01 for 2 decimals. It is
        // negative when shares exceed the amount.
        var salto = (diferenciaActual > 0)
            ? (decimal)Math.Pow(10, -decimales)
            : -(decimal)Math.Pow(10, -decimales);

        // Passes over the list as many times as needed, handing one step to each item in turn
        // until nothing is left.
        while (diferenciaActual != 0)
        {
            foreach (var item in listaOrdenada)
            {
                if (diferenciaActual == 0) break;
                item.MoneyDist += salto;
                diferenciaActual -= salto;
            }
        }
    }
}
