/*
 * Finds lines whose key, taken by a caller-supplied selector, occurs more than once, skipping null
 * lines; GetLinesWithRepetitions builds the key set with GetRepetitions and then enumerates the
 * input a second time.
 */
using System;
using System.Collections.Generic;

namespace VellaLio.Infrastructure;

public class EnumerableUtils {
    public static IEnumerable<T> NotNullMembers<T>(IEnumerable<T> list) {
        foreach (T x in list) {
            if (x != null) {
                yield return x;
            }
        }
    }

    public static List<TLinea> GetLinesWithRepetitions<TLinea, TProp>(IEnumerable<TLinea> lines, Func<TLinea, TProp?> itemOfLine) {
        HashSet<TProp?> repetitions = GetRepetitions(lines, itemOfLine);
        List<TLinea> returned = new List<TLinea>();
        foreach (TLinea x in NotNullMembers(lines)) {
            if (repetitions.Contains(itemOfLine(x))) {
                returned.Add(x);
            }
        }
        return returned;
    }

    /// <summary>
    /// The first sighting of a key goes into repeated and any later one into duplicated, so keys a,
    /// b, a, c, a give {a}; a null key is counted like any other.
    /// </summary>
    public static HashSet<TProp?> GetRepetitions<TLinea, TProp>(IEnumerable<TLinea> lines, Func<TLinea, TProp?> itemOfLine) {
        HashSet<TProp?> repeated = new HashSet<TProp?>();
        HashSet<TProp?> duplicated = new HashSet<TProp?>();
        foreach (TLinea x in NotNullMembers(lines)) {
            TProp? item = itemOfLine(x);
            if (!repeated.Contains(item)) {
                repeated.Add(item);
                continue;
            }
            if (!duplicated.Contains(item)) {
                duplicated.Add(item);
            }
        }
        return duplicated;
    }
}
