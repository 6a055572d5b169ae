/*
 * Converts between enum values, their int values and their names through lookup tables that the
 * static constructor builds once per enum type and every instance shares. An instance only adds
 * the default value that failed TryParse calls return in their out parameter.
 */
using System;
using System.Linq;
using System.Collections.Generic;

namespace VellaLio.Infrastructure;

/// <summary>
/// Utilidades para convertir entre strings, enteros y enum
/// </summary>
public class EnumUtil<TEnum> where TEnum : struct, Enum {

    // ------------ valores ----------------------
    private readonly TEnum defaultValue;
    public long MinValue { get => minValueFromInt; }
    public long MaxValue { get => maxValueFromInt; }
    public TEnum[] EnumValues { get => allEnumValues; }

    public EnumUtil(TEnum defaultValue = default(TEnum)) {
        this.defaultValue = defaultValue;
    }

    private static HashSet<TEnum> openHashSet;
    private static Dictionary<string, TEnum> dictionaryFromString;
    private static Dictionary<int, TEnum> dictionaryFromInt;
    private static int minValueFromInt;
    private static int maxValueFromInt;
    private static TEnum[] allEnumValues;

    static EnumUtil() {
        TEnum[] x = (TEnum[])Enum.GetValues(typeof(TEnum));
        allEnumValues = x;
        // Distinct drops aliases sharing one value before keying by int; an underlying value
        // outside the int range makes Convert.ToInt32 throw inside the type initializer.
        Dictionary<int, TEnum> y = allEnumValues.Distinct().ToDictionary(v => Convert.ToInt32(v));
        openHashSet = new HashSet<TEnum>(allEnumValues);
        // Every declared name, aliases included, maps to its value; lookups here are
        // case-sensitive, so for a member A the name "a" is not found.
        dictionaryFromString = Enum.GetNames(typeof(TEnum)).ToDictionary(n => n, n => (TEnum)Enum.Parse(typeof(TEnum), n));
        List<int> allIntValues = allEnumValues.Select(v => Convert.ChangeType(v, Enum.GetUnderlyingType(typeof(TEnum)))).Select(v => Convert.ToInt32(v)).ToList();
        dictionaryFromInt = y;
        // For an enum with no members the tables stay empty and MinValue and MaxValue stay 0.
        if (allIntValues.Count <= 0) {
            return;
        }
        List<int> source = allIntValues.OrderBy(x => x).ToList();
        minValueFromInt = source.Min();
        maxValueFromInt = source.Max();
    }

    public bool IsValidEnum(TEnum value) {
        int x = Convert.ToInt32(value);
        return dictionaryFromInt.ContainsKey(x);
    }

    public bool IsValidInt(int value) => dictionaryFromInt.ContainsKey(value);

    public bool IsValidName(string name) {
        if (string.IsNullOrEmpty(name)) {
            return false;
        }
        return dictionaryFromString.ContainsKey(name);
    }

    /// <summary>
    /// Checks that the value is a declared member: for members A=1 and B=2, the combination 3
    /// returns false with result set to the default value.
    /// </summary>
    public bool TryParseEnum(TEnum value, out TEnum result) {
        int x = Convert.ToInt32(value);
        if (dictionaryFromInt.TryGetValue(x, out result)) {
            return true;
        }
        result = defaultValue;
        return false;
    }

    public bool TryParseInt(int value, out TEnum result) {
        bool num = dictionaryFromInt.TryGetValue(value, out result);
        if (num) // valor int valido 
        {
            return true;
        }
        result = defaultValue;
        return false; // valor int invalido
    }

    public bool TryParseName(string name, out TEnum result) {
        if (string.IsNullOrEmpty(name)) {
            result = defaultValue;
            return false;
        }
        if (dictionaryFromString.TryGetValue(name, out result)) {
            return true;
        }
        result = defaultValue;
        return false;
    }
}
