/*
 * Builds a fixed set of Country values once, when the type is first used, and exposes lookup
 * tables keyed three ways. The static constructor first creates the 46 instances held in static
 * fields. It then puts 45 of them (all but NONE) and one fresh instance from each of the 205
 * expression-bodied properties into a single list of 250 entries. From that list it builds a
 * numeric, an alpha-2 and an alpha-3 dictionary, and each public read-only view is the same object
 * as its internal index. Every string handed to Country comes from
 * StringHelpers.GetEncryptedString, and one of those calls per country is wrapped in a delegate so
 * it runs later. A duplicate or null numeric or alpha-3 key makes initialization throw, and after
 * that every use of the type fails.
 */
using VellaLio.Taxes.Shared.Conversion;
using System.Collections.Generic;
using System.Linq;

namespace VellaLio.Taxes;

/// <summary>
/// Because the class is static with an explicit static constructor, the runtime runs that
/// constructor exactly once, before the first read of any static member. Reading a single property
/// such as AF therefore triggers the whole build of 250 entries and three dictionaries.
/// </summary>
public static class Country_Set
{
    /// <summary>
    /// This is the same Dictionary object as NumericIndex, only typed as read-only, so it is not a
    /// copy. Its indexer throws KeyNotFoundException for an integer no entry uses, so callers with
    /// untrusted input should use TryGetValue. It stays null until the constructor reaches its last
    /// steps.
    /// </summary>
    public static readonly IReadOnlyDictionary<int, Country> CountriesByNumeric;
    /// <summary>
    /// Keys are compared with the default string comparer, which is ordinal and case-sensitive, so
    /// a lookup must match the stored text exactly. When two list entries share an alpha-2 text,
    /// only the one earlier in list order can be reached through this table.
    /// </summary>
    public static readonly IReadOnlyDictionary<string, Country> CountriesByAlpha2;
    /// <summary>
    /// Once initialization succeeds, this view holds exactly one key per list entry, 250 in all,
    /// because ToDictionary would have thrown on any duplicate. It is the same object as
    /// Alpha3Index.
    /// </summary>
    public static readonly IReadOnlyDictionary<string, Country> CountriesByAlpha3;

    /// <summary>
    /// Holds the 250 entries in the order written in the constructor. That order decides which
    /// entry wins a shared alpha-2 text. Each dictionary was built by a single enumeration of this
    /// list, so adding or removing items here afterwards leaves all three indexes unchanged.
    /// </summary>
    internal static readonly List<Country> CountryList;
    /// <summary>
    /// Internal and mutable. Any change made through this name is seen at once by readers of
    /// CountriesByNumeric, because both names refer to one object.
    /// </summary>
    internal static readonly Dictionary<int, Country> NumericIndex;
    /// <summary>
    /// Built from the list after dropping later entries whose alpha-2 text repeats. It shares its
    /// object with CountriesByAlpha2, so internal changes show through the public view.
    /// </summary>
    internal static readonly Dictionary<string, Country> Alpha2Index;
    /// <summary>
    /// Shares its object with CountriesByAlpha3. Its keys are unique across all 250 entries, or the
    /// type would not have finished initializing.
    /// </summary>
    internal static readonly Dictionary<string, Country> Alpha3Index;

    /// <summary>
    /// Assigned in the constructor but left out of the countries list. None of the three indexes is
    /// built from it, so a lookup by its keys returns it only if another entry happens to produce
    /// the same key.
    /// </summary>
    public static Country NONE;
    /// <summary>
    /// BE through SE are the 27 fields constructed with CountryFilter.EuropeanUnion. These fields
    /// are writable, and the indexes keep whatever instance each field held when the list was
    /// built, so assigning a new value later does not change what a lookup returns.
    /// </summary>
    public static Country BE;
    public static Country BG;
    public static Country CZ;
    public static Country DK;
    public static Country DE;
    public static Country EE;
    public static Country IE;
    public static Country GR;
    public static Country ES;
    public static Country FR;
    public static Country HR;
    public static Country IT;
    public static Country CY;
    public static Country LV;
    public static Country LT;
    public static Country LU;
    public static Country HU;
    public static Country MT;
    public static Country NL;
    public static Country AT;
    public static Country PL;
    public static Country PT;
    public static Country RO;
    public static Country SI;
    public static Country SK;
    public static Country FI;
    public static Country SE;
    /// <summary>
    /// AD through VA hold the remaining field-backed countries. Most of them get
    /// CountryFilter.European, but GI, GL and MD are built with NonEuropean, as is NONE.
    /// </summary>
    public static Country AD;
    public static Country AL;
    public static Country BA;
    public static Country CH;
    public static Country GB;
    /// <summary>
    /// Declared among the European group but constructed with CountryFilter.NonEuropean. The filter
    /// comes only from the constructor argument, not from where the field sits.
    /// </summary>
    public static Country GI;
    /// <summary>
    /// Like GI, this field is built with CountryFilter.NonEuropean even though it is listed in this
    /// block.
    /// </summary>
    public static Country GL;
    public static Country IS;
    public static Country LI;
    public static Country ME;
    public static Country MK;
    public static Country MC;
    /// <summary>
    /// One of the four fields, with NONE, GI and GL, that the constructor builds with
    /// CountryFilter.NonEuropean.
    /// </summary>
    public static Country MD;
    public static Country NO;
    public static Country SM;
    public static Country RS;
    public static Country UA;
    /// <summary>
    /// Last declared field. Its assignment at the end of the field block is what the list below
    /// depends on.
    /// </summary>
    public static Country VA;

    /// <summary>
    /// The steps run in a fixed order. The fields are assigned first so that the list picks up
    /// non-null values, then the list is built, then the indexes. Any exception thrown here, from
    /// GetEncryptedString or from ToDictionary, surfaces as a TypeInitializationException, and
    /// every later access to the type fails the same way.
    /// </summary>
    static Country_Set()
    {
        // Built with integer 0 and CountryFilter.NonEuropean. Like every other entry, it is built
        // from two strings computed now and a delegate whose GetEncryptedString call runs only
        // when Country invokes it.
        NONE = new Country(0, StringHelpers.GetEncryptedString("m_7tIeWxmSkgprSASg=="), StringHelpers.GetEncryptedString("9mK1bnI4WUl2wtLbVQ=="), () => StringHelpers.GetEncryptedString("DwIwcInmhuu9PSkdNW4="), CountryFilter.NonEuropean);
        // Each constructor call follows one layout: an integer, two strings from
        // GetEncryptedString that are evaluated before the constructor runs, a Func<string> that
        // defers a third call, and a CountryFilter. Swapping the two string arguments compiles
        // without error, because both are strings, but it changes what Country stores.
        BE = new Country(56, StringHelpers.GetEncryptedString("wZ9jk9dx19XZf3PdXg=="), StringHelpers.GetEncryptedString("9JLFg88qdbW3usrA8Q=="), () => StringHelpers.GetEncryptedString("Cbwr"), CountryFilter.EuropeanUnion);
        BG = new Country(100, StringHelpers.GetEncryptedString("BEmOS0UMLlIkeEEk1A=="), StringHelpers.GetEncryptedString("UzdPLRdDfEoxSC4rVC4wdg=="), () => StringHelpers.GetEncryptedString("BEmO"), CountryFilter.EuropeanUnion);
        CZ = new Country(203, StringHelpers.GetEncryptedString("EyQhSCgjDQwjEw0MIg=="), StringHelpers.GetEncryptedString("fn5jT2NCW3xEdE97Qw=="), () => StringHelpers.GetEncryptedString("EyQh"), CountryFilter.EuropeanUnion);
        DK = new Country(208, StringHelpers.GetEncryptedString("FWhsYla7srW5lQ=="), StringHelpers.GetEncryptedString("vONcWMVRVZ6Ukz+Rrg=="), () => StringHelpers.GetEncryptedString("FWhs"), CountryFilter.EuropeanUnion);
        DE = new Country(276, StringHelpers.GetEncryptedString("FWB15tkOWexZNkVrLQ=="), StringHelpers.GetEncryptedString("Vx4DYAdDE8s3UF4q2Q=="), () => StringHelpers.GetEncryptedString("FWBl"), CountryFilter.EuropeanUnion);
        EE = new Country(233, StringHelpers.GetEncryptedString("ACwXKBcsAA=="), StringHelpers.GetEncryptedString("ztykQcoFX/dGKofHLg=="), () => StringHelpers.GetEncryptedString("ACwX"), CountryFilter.EuropeanUnion);
        IE = new Country(372, StringHelpers.GetEncryptedString("MgsNDTIAGzo="), StringHelpers.GetEncryptedString("VguB21NlxVBbvL+nOA=="), () => StringHelpers.GetEncryptedString("MgsN"), CountryFilter.EuropeanUnion);
        GR = new Country(300, StringHelpers.GetEncryptedString("F0RRTVEEQA=="), StringHelpers.GetEncryptedString("dKGHY2lpD4uQvujbTw=="), () => StringHelpers.GetEncryptedString("F0RR"), CountryFilter.EuropeanUnion);
        ES = new Country(724, StringHelpers.GetEncryptedString("BR0RHQ=="), StringHelpers.GetEncryptedString("UEt7bE7GrL7QgntzKQ=="), () => StringHelpers.GetEncryptedString("BR0R"), CountryFilter.EuropeanUnion);
        FR = new Country(250, StringHelpers.GetEncryptedString("PFo1XFI="), StringHelpers.GetEncryptedString("WX/mYGxXwo2h1ckZ"), () => StringHelpers.GetEncryptedString("PFo1"), CountryFilter.EuropeanUnion);
        HR = new Country(191, StringHelpers.GetEncryptedString("AUY0AEY="), StringHelpers.GetEncryptedString("4emUgYlTaLKQ+poW"), () => StringHelpers.GetEncryptedString("AUY0"), CountryFilter.EuropeanUnion);
        IT = new Country(380, StringHelpers.GetEncryptedString("BwJUD0A="), StringHelpers.GetEncryptedString("cyNtRHICzez+eW0="), () => StringHelpers.GetEncryptedString("BwJU"), CountryFilter.EuropeanUnion);
        CY = new Country(196, StringHelpers.GetEncryptedString("BAVLEkw="), StringHelpers.GetEncryptedString("hRFaCXt87exwmlYI"), () => StringHelpers.GetEncryptedString("BAVL"), CountryFilter.EuropeanUnion);
        LV = new Country(428, StringHelpers.GetEncryptedString("FEVVF0g="), StringHelpers.GetEncryptedString("qAgwoUpsthMukjpY"), () => StringHelpers.GetEncryptedString("FEVV"), CountryFilter.EuropeanUnion);
        LT = new Country(440, StringHelpers.GetEncryptedString("GUdHEVU="), StringHelpers.GetEncryptedString("nSDpgn1mI6QXfrob"), () => StringHelpers.GetEncryptedString("GUdH"), CountryFilter.EuropeanUnion);
        LU = new Country(442, StringHelpers.GetEncryptedString("EkRCEkE="), StringHelpers.GetEncryptedString("mPsjP/qyY3zuI0/U"), () => StringHelpers.GetEncryptedString("EkRC"), CountryFilter.EuropeanUnion);
        HU = new Country(348, StringHelpers.GetEncryptedString("QB9LEBs="), StringHelpers.GetEncryptedString("d145fmnHHoMdEh17"), () => StringHelpers.GetEncryptedString("QB9L"), CountryFilter.EuropeanUnion);
        MT = new Country(470, StringHelpers.GetEncryptedString("UiFUNGs="), StringHelpers.GetEncryptedString("znDgXZE/7CBHoyQu"), () => StringHelpers.GetEncryptedString("UiFU"), CountryFilter.EuropeanUnion);
        NL = new Country(528, StringHelpers.GetEncryptedString("E1AzRl4="), StringHelpers.GetEncryptedString("zLalbg0vbjEAKzP7"), () => StringHelpers.GetEncryptedString("E1Az"), CountryFilter.EuropeanUnion);
        AT = new Country(40, StringHelpers.GetEncryptedString("NAtoS2dL"), StringHelpers.GetEncryptedString("miR+X8C8ewgLjKn6"), () => StringHelpers.GetEncryptedString("NAto"), CountryFilter.EuropeanUnion);
        PL = new Country(616, StringHelpers.GetEncryptedString("WSJqRj9q"), StringHelpers.GetEncryptedString("EasgZpptA40<â"), () => StringHelpers.GetEncryptedString("WSJq"), CountryFilter.EuropeanUnion);
        PT = new Country(620, StringHelpers.GetEncryptedString("VUx6THpM"), StringHelpers.GetEncryptedString("VBQ+EA1gNww+HwU="), () => StringHelpers.GetEncryptedString("VUx6"), CountryFilter.EuropeanUnion);
        RO = new Country(642, StringHelpers.GetEncryptedString("TDk8FjRu"), StringHelpers.GetEncryptedString("vPQ+cKGzhbHCm6sh"), () => StringHelpers.GetEncryptedString("TDk8"), CountryFilter.EuropeanUnion);
        SI = new Country(705, StringHelpers.GetEncryptedString("QxxKHEoe"), StringHelpers.GetEncryptedString("A3t1KnRvFHUmch0="), () => StringHelpers.GetEncryptedString("QxxK"), CountryFilter.EuropeanUnion);
        SK = new Country(703, StringHelpers.GetEncryptedString("QEoAXgk8"), StringHelpers.GetEncryptedString("4S0BQWP88r5VMsuj"), () => StringHelpers.GetEncryptedString("QEoA"), CountryFilter.EuropeanUnion);
        FI = new Country(246, StringHelpers.GetEncryptedString("MAlCEU4/"), StringHelpers.GetEncryptedString("L6keOgsZ6K9TFM1h"), () => StringHelpers.GetEncryptedString("MAlC"), CountryFilter.EuropeanUnion);
        // Last of the 27 EuropeanUnion assignments. The European-filtered block starts on the next
        // line.
        SE = new Country(752, StringHelpers.GetEncryptedString("GB9rGRxp"), StringHelpers.GetEncryptedString("o0qMrM5LfTg4kiYE"), () => StringHelpers.GetEncryptedString("GB9r"), CountryFilter.EuropeanUnion);
        // First of the fields given CountryFilter.European.
        AD = new Country(20, StringHelpers.GetEncryptedString("LDUsOj8s"), StringHelpers.GetEncryptedString("Wpy0WFmQNrHeSGlF"), () => StringHelpers.GetEncryptedString("LDUs"), CountryFilter.European);
        AL = new Country(8, StringHelpers.GetEncryptedString("KTg7NjM="), StringHelpers.GetEncryptedString("KNd0t0bVY0JuMgQv"), () => StringHelpers.GetEncryptedString("KTg7"), CountryFilter.European);
        BA = new Country(70, StringHelpers.GetEncryptedString("KyV9Jic="), StringHelpers.GetEncryptedString("kCdIKD+SYRXAfHTC"), () => StringHelpers.GetEncryptedString("KyV9"), CountryFilter.European);
        CH = new Country(756, StringHelpers.GetEncryptedString("NXURNSY="), StringHelpers.GetEncryptedString("CG+pKDhj2E39CTCV"), () => StringHelpers.GetEncryptedString("NXUR"), CountryFilter.European);
        GB = new Country(826, StringHelpers.GetEncryptedString("LHonMmo="), StringHelpers.GetEncryptedString("h6tufoCIwbIZUXrE"), () => StringHelpers.GetEncryptedString("LHon"), CountryFilter.European);
        // Built with CountryFilter.NonEuropean, although it lies inside the block of European
        // assignments.
        GI = new Country(292, StringHelpers.GetEncryptedString("JVchSFA="), StringHelpers.GetEncryptedString("s3IDo/HMSwR2OpMx"), () => StringHelpers.GetEncryptedString("JVch"), CountryFilter.NonEuropean);
        GL = new Country(304, StringHelpers.GetEncryptedString("KVchOlU="), StringHelpers.GetEncryptedString("tg9335p499h5wAZh"), () => StringHelpers.GetEncryptedString("KVch"), CountryFilter.NonEuropean);
        IS = new Country(352, StringHelpers.GetEncryptedString("Klo8SFQ="), StringHelpers.GetEncryptedString("NMpWUfWeIpCtG+Oa"), () => StringHelpers.GetEncryptedString("Klo8"), CountryFilter.European);
        LI = new Country(438, StringHelpers.GetEncryptedString("IFUhRls="), StringHelpers.GetEncryptedString("Jd0v6RdlR2269lKn"), () => StringHelpers.GetEncryptedString("IFUh"), CountryFilter.European);
        ME = new Country(499, StringHelpers.GetEncryptedString("TBk9GX8="), StringHelpers.GetEncryptedString("VyR8HEX0vsYu9lY="), () => StringHelpers.GetEncryptedString("TBk9"), CountryFilter.European);
        MK = new Country(807, StringHelpers.GetEncryptedString("PlUrQ1M="), StringHelpers.GetEncryptedString("9Mp1UUlsLGv3OY80"), () => StringHelpers.GetEncryptedString("PlUr"), CountryFilter.European);
        MC = new Country(492, StringHelpers.GetEncryptedString("RDwpQnU="), StringHelpers.GetEncryptedString("dfVrhrj/dHPQTHg="), () => StringHelpers.GetEncryptedString("RDwp"), CountryFilter.European);
        // Also built with CountryFilter.NonEuropean inside the European block.
        MD = new Country(498, StringHelpers.GetEncryptedString("TS5OL0U="), StringHelpers.GetEncryptedString("+3NQjQsrcgBgmoIB"), () => StringHelpers.GetEncryptedString("TS5O"), CountryFilter.NonEuropean);
        NO = new Country(578, StringHelpers.GetEncryptedString("QFM8S1k="), StringHelpers.GetEncryptedString("9C4hcdzNWuiZCdA8"), () => StringHelpers.GetEncryptedString("QFM8"), CountryFilter.European);
        SM = new Country(674, StringHelpers.GetEncryptedString("KRo8JFQ="), StringHelpers.GetEncryptedString("JUi9vTDpt8DfwzLQ"), () => StringHelpers.GetEncryptedString("KRo8"), CountryFilter.European);
        RS = new Country(688, StringHelpers.GetEncryptedString("KFQ8JFM="), StringHelpers.GetEncryptedString("O1e/SFvobXe+/Vpb"), () => StringHelpers.GetEncryptedString("KFQ8"), CountryFilter.European);
        UA = new Country(804, StringHelpers.GetEncryptedString("LgsTBmI="), StringHelpers.GetEncryptedString("rsRSdmL0l6bSckdl"), () => StringHelpers.GetEncryptedString("LgsT"), CountryFilter.European);
        // After this line all 46 fields are non-null. The list below reads them by name, so a
        // field referenced there before its assignment would enter the list as null and make the
        // key selectors throw NullReferenceException.
        VA = new Country(336, StringHelpers.GetEncryptedString("JAsTNmk="), StringHelpers.GetEncryptedString("iTW1ciM5fyfg0ocn"), () => StringHelpers.GetEncryptedString("JAsT"), CountryFilter.European);

        // A capacity of 250 matches the 25 rows of 10 entries, so the list never has to grow.
        // Field names put the instances assigned above into the list, while property names call
        // getters that each build a new Country on the spot. Position matters: AF is index 0 and
        // XK is index 249.
        var countries = new List<Country>(250)
        {
            AF, AL, DZ, AS, AD, AO, AI, AQ, AG, AR,
            AM, AW, AU, AT, AZ, BS, BH, BD, BB, BY,
            BE, BZ, BJ, BM, BT, BO, BQ, BA, BW, BV,
            BR, IO, VG, BN, BG, BF, BI, CV, KH, CM,
            CA, KY, CF, TD, CL, CN, HK, MO, CX, CC,
            CO, KM, CG, CK, CR, HR, CU, CW, CY, CZ,
            CI, KP, CD, DK, DJ, DM, DO, EC, EG, SV,
            GQ, ER, EE, SZ, ET, FK, FO, FJ, FI, FR,
            GF, PF, TF, GA, GM, GE, DE, GH, GI, GR,
            GL, GD, GP, GU, GT, GG, GN, GW, GY, HT,
            HM, VA, HN, HU, IS, IN, ID, IR, IQ, IE,
            IM, IL, IT, JM, JP, JE, JO, KZ, KE, KI,
            KW, KG, LA, LV, LB, LS, LR, LY, LI, LT,
            LU, MG, MW, MY, MV, ML, MT, MH, MQ, MR,
            MU, YT, MX, FM, MC, MN, ME, MS, MA, MZ,
            MM, NA, NR, NP, NL, NC, NZ, NI, NE, NG,
            NU, NF, MP, NO, OM, PK, PW, PA, PG, PY,
            PE, PH, PN, PL, PT, PR, QA, KR, MD, RO,
            RU, RW, RE, BL, SH, KN, LC, MF, PM, VC,
            WS, SM, ST, SA, SN, RS, SC, SL, SG, SX,
            SK, SI, SB, SO, ZA, GS, SS, ES, LK, PS,
            SD, SR, SJ, SE, CH, SY, TJ, TH, MK, TL,
            TG, TK, TO, TT, TN, TR, TM, TC, TV, UG,
            UA, AE, GB, TZ, UM, VI, US, UY, UZ, VU,
            VE, VN, WF, EH, YE, ZM, ZW, AX, TW, XK,
        };
        // Stores the same list object, not a copy, so CountryList and the local countries variable
        // are one list.
        CountryList = countries;
        // ToDictionary walks the list once and throws ArgumentException at the first duplicate
        // NumericISO, or ArgumentNullException if a key is null. For example, if two entries both
        // produced 56, the second would abort type initialization.
        NumericIndex = CountryList.ToDictionary(c => c.NumericISO);
        // Publishes the index through its read-only interface. Before this assignment the public
        // field is still null.
        CountriesByNumeric = NumericIndex;
        // DistinctBy keeps the first entry for each alpha-2 text in list order and skips the rest,
        // so ToDictionary sees no duplicates. With one repeated text, this index ends up with 249
        // keys while the other two have 250. Moving an entry earlier in the list changes which
        // instance wins.
        Alpha2Index = CountryList.DistinctBy(c => c.Alpha2ISO).ToDictionary(c => c.Alpha2ISO); // EH and YE stand with one alpha-2 text: the first serves
        // Same object as Alpha2Index, exposed without its mutating members.
        CountriesByAlpha2 = Alpha2Index;
        // Unlike the alpha-2 index, this one has no DistinctBy step. Any two entries with the same
        // Alpha3ISO, or a null one, make ToDictionary throw, and the type fails to initialize.
        Alpha3Index = CountryList.ToDictionary(c => c.Alpha3ISO);
        // Last step of the constructor. Once it completes, all three public views are non-null and
        // stay bound to these dictionaries.
        CountriesByAlpha3 = Alpha3Index;
    }

    /// <summary>
    /// Expression-bodied: every read builds a new Country with the target-typed new. The list kept
    /// the instance created when the constructor read this property, so a later read of AF returns
    /// a different instance from the one stored in the indexes.
    /// </summary>
    public static Country AF => new(4, StringHelpers.GetEncryptedString("8/dKrLgs6rDrT3O7"), StringHelpers.GetEncryptedString("8aVwoMYI3Lrm/ZTr"), () => StringHelpers.GetEncryptedString("m2aMEppN98SH"), CountryFilter.NonEuropean);
    /// <summary>
    /// Each read makes the two GetEncryptedString calls for the string arguments straight away. The
    /// third call sits inside a lambda that captures nothing and runs again every time the delegate
    /// is invoked, because nothing here caches its result.
    /// </summary>
    public static Country DZ => new(12, StringHelpers.GetEncryptedString("yCaVoZuj6LStwWjE"), StringHelpers.GetEncryptedString("iVpJOFCkPwr9l3A7"), () => StringHelpers.GetEncryptedString("yCaV"), CountryFilter.NonEuropean);
    public static Country AS => new(16, StringHelpers.GetEncryptedString("rvBfnZo84HSwhY/d"), StringHelpers.GetEncryptedString("vH+Gut9a1p8n+6CW"), () => StringHelpers.GetEncryptedString("rvBf"), CountryFilter.NonEuropean);
    public static Country AO => new(24, StringHelpers.GetEncryptedString("Q7XixBqoMM7emMW5"), StringHelpers.GetEncryptedString("LCxpm7tMT0zfHXJJ"), () => StringHelpers.GetEncryptedString("QwQN"), CountryFilter.NonEuropean);
    public static Country AI => new(660, StringHelpers.GetEncryptedString("kAXd0plG1dbVycnS"), StringHelpers.GetEncryptedString("m4jgjM9fl5Lsm4Y="), () => StringHelpers.GetEncryptedString("kAXd"), CountryFilter.NonEuropean);
    /// <summary>
    /// Every one of the 205 properties passes CountryFilter.NonEuropean. The European and
    /// EuropeanUnion filters appear only on the field-backed countries.
    /// </summary>
    public static Country AQ => new(10, StringHelpers.GetEncryptedString("PjYqYF4="), StringHelpers.GetEncryptedString("He5m1YmR8cpgGpA="), () => StringHelpers.GetEncryptedString("Pjsd"), CountryFilter.NonEuropean);
    public static Country AG => new(28, StringHelpers.GetEncryptedString("PDM0PSQ="), StringHelpers.GetEncryptedString("GuJugIOBpfPIzbE="), () => StringHelpers.GetEncryptedString("PDM0"), CountryFilter.NonEuropean);
    public static Country AR => new(32, StringHelpers.GetEncryptedString("Ii8lC0E="), StringHelpers.GetEncryptedString("NrEXVgNHE70EsMc="), () => StringHelpers.GetEncryptedString("Ii8l"), CountryFilter.NonEuropean);
    public static Country AM => new(51, StringHelpers.GetEncryptedString("MlUhKVw="), StringHelpers.GetEncryptedString("CkEgIqXVaA9My7g="), () => StringHelpers.GetEncryptedString("MlUh"), CountryFilter.NonEuropean);
    public static Country AW => new(533, StringHelpers.GetEncryptedString("JFM1KV4="), StringHelpers.GetEncryptedString("ZtTG4aUg0BhPc/o="), () => StringHelpers.GetEncryptedString("JFM1"), CountryFilter.NonEuropean);
    public static Country AU => new(36, StringHelpers.GetEncryptedString("MCs0OU4="), StringHelpers.GetEncryptedString("lrhhq/ffCBJcKh4="), () => StringHelpers.GetEncryptedString("MCs0"), CountryFilter.NonEuropean);
    /// <summary>
    /// Code that reads these properties in a loop allocates a new Country and repeats the string
    /// calls on each pass. A lookup in the dictionaries, or a local copy, returns the one instance
    /// already built.
    /// </summary>
    public static Country AZ => new(31, StringHelpers.GetEncryptedString("LzU0PFM="), StringHelpers.GetEncryptedString("AI6fbC7D6hya/Fc="), () => StringHelpers.GetEncryptedString("LzU0"), CountryFilter.NonEuropean);
    public static Country BS => new(44, StringHelpers.GetEncryptedString("NCs1PlI="), StringHelpers.GetEncryptedString("79/6ZfCu9nIdcec="), () => StringHelpers.GetEncryptedString("NCs1"), CountryFilter.NonEuropean);
    public static Country BH => new(48, StringHelpers.GetEncryptedString("MyZ8KFU="), StringHelpers.GetEncryptedString("srx/a5vGjHt134w="), () => StringHelpers.GetEncryptedString("MyZ8"), CountryFilter.NonEuropean);
    public static Country BD => new(50, StringHelpers.GetEncryptedString("MSx9JVw="), StringHelpers.GetEncryptedString("VROTVWQSAEAxzyA="), () => StringHelpers.GetEncryptedString("MSx9"), CountryFilter.NonEuropean);
    public static Country BB => new(52, StringHelpers.GetEncryptedString("MSx888U="), StringHelpers.GetEncryptedString("S3CDYgyl0oB4aqE="), () => StringHelpers.GetEncryptedString("MSx8"), CountryFilter.NonEuropean);
    /// <summary>
    /// The static constructor reads this property while building the list. A property body must not
    /// use the dictionaries or CountryList, because those are still null at that point.
    /// </summary>
    public static Country BY => new(112, StringHelpers.GetEncryptedString("ODgxP00="), StringHelpers.GetEncryptedString("FBOuDell2cgOBVA="), () => StringHelpers.GetEncryptedString("ODgx"), CountryFilter.NonEuropean);
    public static Country BZ => new(84, StringHelpers.GetEncryptedString("OjwyPEo="), StringHelpers.GetEncryptedString("yGYtF8bVQxzZwtA="), () => StringHelpers.GetEncryptedString("Ojwy"), CountryFilter.NonEuropean);
    public static Country BJ => new(204, StringHelpers.GetEncryptedString("O24+NHA="), StringHelpers.GetEncryptedString("Gp7hra0Ldp888vw="), () => StringHelpers.GetEncryptedString("O24+"), CountryFilter.NonEuropean);
    public static Country BM => new(60, StringHelpers.GetEncryptedString("NTIvKXY="), StringHelpers.GetEncryptedString("cHAI572byEaCNZA="), () => StringHelpers.GetEncryptedString("NTIv"), CountryFilter.NonEuropean);
    public static Country BT => new(64, StringHelpers.GetEncryptedString("NTs4NEw="), StringHelpers.GetEncryptedString("3W9kECaIl4wnnFw="), () => StringHelpers.GetEncryptedString("NTs4"), CountryFilter.NonEuropean);
    public static Country BO => new(68, StringHelpers.GetEncryptedString("OCY+KkU="), StringHelpers.GetEncryptedString("52NzmZO5cQRjB9A="), () => StringHelpers.GetEncryptedString("OCY+"), CountryFilter.NonEuropean);
    /// <summary>
    /// An instance made by reading this property after initialization is not added to any index.
    /// Only the instances captured in the constructor's list can be found by lookup.
    /// </summary>
    public static Country BQ => new(535, StringHelpers.GetEncryptedString("NSs6M1o="), StringHelpers.GetEncryptedString("KpLkofXzROXcqkk="), () => StringHelpers.GetEncryptedString("NSs6"), CountryFilter.NonEuropean);
    public static Country BW => new(72, StringHelpers.GetEncryptedString("OzACIlM="), StringHelpers.GetEncryptedString("1IugcOXylSzYPOI="), () => StringHelpers.GetEncryptedString("Ozsk"), CountryFilter.NonEuropean);
    public static Country BV => new(74, StringHelpers.GetEncryptedString("PyEpIFE="), StringHelpers.GetEncryptedString("d83MPBc0XY7u5fc="), () => StringHelpers.GetEncryptedString("PyEp"), CountryFilter.NonEuropean);
    public static Country BR => new(76, StringHelpers.GetEncryptedString("KSI4LU8="), StringHelpers.GetEncryptedString("0yRGwICfufhRzpw="), () => StringHelpers.GetEncryptedString("KSI4"), CountryFilter.NonEuropean);
    public static Country IO => new(86, StringHelpers.GetEncryptedString("MCMmIF4="), StringHelpers.GetEncryptedString("vQ9e7aZ02mgz0ng="), () => StringHelpers.GetEncryptedString("MCMm"), CountryFilter.NonEuropean);
    public static Country VG => new(92, StringHelpers.GetEncryptedString("Ji8vNUk="), StringHelpers.GetEncryptedString("VGivxzFhiLdrT8Y="), () => StringHelpers.GetEncryptedString("Ji8v"), CountryFilter.NonEuropean);
    /// <summary>
    /// Adding a new property like this one puts nothing in the indexes unless its name is also
    /// added to the list. The list will then grow past its initial capacity of 250, which the List
    /// type handles on its own.
    /// </summary>
    public static Country BN => new(96, StringHelpers.GetEncryptedString("PS8sOks="), StringHelpers.GetEncryptedString("8ehUecJaXb7Twek="), () => StringHelpers.GetEncryptedString("PS8s"), CountryFilter.NonEuropean);
    public static Country BF => new(854, StringHelpers.GetEncryptedString("NCElc1Q="), StringHelpers.GetEncryptedString("tkh1Ms8AplfaC5Y="), () => StringHelpers.GetEncryptedString("NCEl"), CountryFilter.NonEuropean);
    public static Country BI => new(108, StringHelpers.GetEncryptedString("PSA4JE8="), StringHelpers.GetEncryptedString("Ru4cL2WBQfGp+e8="), () => StringHelpers.GetEncryptedString("PSA4"), CountryFilter.NonEuropean);
    public static Country CV => new(132, StringHelpers.GetEncryptedString("PSEsIEY="), StringHelpers.GetEncryptedString("yhOpLnubi3Xb++M="), () => StringHelpers.GetEncryptedString("PSEs"), CountryFilter.NonEuropean);
    public static Country KH => new(116, StringHelpers.GetEncryptedString("PCYzL0I="), StringHelpers.GetEncryptedString("XUDvNQ1r4lWbT6I="), () => StringHelpers.GetEncryptedString("PCYz"), CountryFilter.NonEuropean);
    public static Country CM => new(120, StringHelpers.GetEncryptedString("PCI0JU4="), StringHelpers.GetEncryptedString("5zvAZfk+xCC+77s="), () => StringHelpers.GetEncryptedString("PCI0"), CountryFilter.NonEuropean);
    /// <summary>
    /// Any new or edited line must not produce a NumericISO or Alpha3ISO that another entry already
    /// has, or the ToDictionary calls in the constructor throw. Shared alpha-2 texts are tolerated,
    /// and the earlier entry wins.
    /// </summary>
    public static Country CA => new(124, StringHelpers.GetEncryptedString("Ii81"), StringHelpers.GetEncryptedString("G5gqRT0UhvnPwa0="), () => StringHelpers.GetEncryptedString("Ii81"), CountryFilter.NonEuropean);
    public static Country KY => new(136, StringHelpers.GetEncryptedString("JCgtK1k="), StringHelpers.GetEncryptedString("Wrhs8MgH34KBXYc="), () => StringHelpers.GetEncryptedString("JCgt"), CountryFilter.NonEuropean);
    public static Country CF => new(140, StringHelpers.GetEncryptedString("IjwqOFA="), StringHelpers.GetEncryptedString("UxV8QCDiy8Ypl+0="), () => StringHelpers.GetEncryptedString("Ijwq"), CountryFilter.NonEuropean);
    public static Country TD => new(148, StringHelpers.GetEncryptedString("MiIkOlU="), StringHelpers.GetEncryptedString("WmePKAMlcWM8J0k="), () => StringHelpers.GetEncryptedString("MiIk"), CountryFilter.NonEuropean);
    public static Country CL => new(152, StringHelpers.GetEncryptedString("IjkwPVY="), StringHelpers.GetEncryptedString("+FVf7KOmzsUZU2E="), () => StringHelpers.GetEncryptedString("Ijkw"), CountryFilter.NonEuropean);
    public static Country CN => new(156, StringHelpers.GetEncryptedString("MiA1IU4="), StringHelpers.GetEncryptedString("W5UglPnnAvInKZ0="), () => StringHelpers.GetEncryptedString("MiA1"), CountryFilter.NonEuropean);
    /// <summary>
    /// Reading any property first forces the static constructor to finish, so the first read of
    /// this one also costs all 250 list constructions and the three dictionary builds.
    /// </summary>
    public static Country HK => new(344, StringHelpers.GetEncryptedString("ICwwIx0w"), StringHelpers.GetEncryptedString("czEsAQ/1f+7dRKs="), () => StringHelpers.GetEncryptedString("ICww"), CountryFilter.NonEuropean);
    public static Country MO => new(446, StringHelpers.GetEncryptedString("PDQhPkw="), StringHelpers.GetEncryptedString("axVu+xx/cHyP+ng="), () => StringHelpers.GetEncryptedString("PDQh"), CountryFilter.NonEuropean);
    public static Country CX => new(162, StringHelpers.GetEncryptedString("IjwpICA="), StringHelpers.GetEncryptedString("dO/IR+3drZIYu9Y="), () => StringHelpers.GetEncryptedString("Ijwp"), CountryFilter.NonEuropean);
    public static Country CC => new(166, StringHelpers.GetEncryptedString("IjwkKFw="), StringHelpers.GetEncryptedString("3Uprvt8GswSNv9k="), () => StringHelpers.GetEncryptedString("Ijwk"), CountryFilter.NonEuropean);
    public static Country CO => new(170, StringHelpers.GetEncryptedString("MyRXOlM="), StringHelpers.GetEncryptedString("VkDifbh66EoV4rs="), () => StringHelpers.GetEncryptedString("MyRX"), CountryFilter.NonEuropean);
    public static Country KM => new(174, StringHelpers.GetEncryptedString("MyI7PVA="), StringHelpers.GetEncryptedString("6kgwhC3uEJ7MsaU="), () => StringHelpers.GetEncryptedString("MyI7"), CountryFilter.NonEuropean);
    public static Country CG => new(178, StringHelpers.GetEncryptedString("IjwsJF4="), StringHelpers.GetEncryptedString("mSB7RfmhunXcY7M="), () => StringHelpers.GetEncryptedString("Ijws"), CountryFilter.NonEuropean);
    public static Country CK => new(184, StringHelpers.GetEncryptedString("IjwsLUw="), StringHelpers.GetEncryptedString("53l472awvScIyOI="), () => StringHelpers.GetEncryptedString("Ijws"), CountryFilter.NonEuropean);
    /// <summary>
    /// If GetEncryptedString throws during a read after initialization, the exception reaches the
    /// caller directly. The same failure during the constructor's list build would instead become a
    /// TypeInitializationException.
    /// </summary>
    public static Country CR => new(188, StringHelpers.GetEncryptedString("IjwkK1c="), StringHelpers.GetEncryptedString("2eSDJAdGVeoS/VE="), () => StringHelpers.GetEncryptedString("Ijwk"), CountryFilter.NonEuropean);
    public static Country CU => new(192, StringHelpers.GetEncryptedString("IjwzMlE="), StringHelpers.GetEncryptedString("H2rKFFckBjyu91E="), () => StringHelpers.GetEncryptedString("Ijwz"), CountryFilter.NonEuropean);
    public static Country CW => new(531, StringHelpers.GetEncryptedString("Oiw5JlM="), StringHelpers.GetEncryptedString("pIU/3ec5j3MGsCI="), () => StringHelpers.GetEncryptedString("Oiw5"), CountryFilter.NonEuropean);
    public static Country CI => new(384, StringHelpers.GetEncryptedString("MyUwOk4="), StringHelpers.GetEncryptedString("4wi38y7/3e7DHKQ="), () => StringHelpers.GetEncryptedString("MyUw"), CountryFilter.NonEuropean);
    public static Country KP => new(408, StringHelpers.GetEncryptedString("MyUhIk4="), StringHelpers.GetEncryptedString("yzB3X84vXax6sgg="), () => StringHelpers.GetEncryptedString("MyUh"), CountryFilter.NonEuropean);
    public static Country CD => new(180, StringHelpers.GetEncryptedString("MyMlOFE="), StringHelpers.GetEncryptedString("Y91gaCTvbsYBha8="), () => StringHelpers.GetEncryptedString("MyMl"), CountryFilter.NonEuropean);
    public static Country DJ => new(262, StringHelpers.GetEncryptedString("JikyLmE="), StringHelpers.GetEncryptedString("5CwUwjzFDclRllo="), () => StringHelpers.GetEncryptedString("Jik/"), CountryFilter.NonEuropean);
    public static Country DM => new(212, StringHelpers.GetEncryptedString("JikyLkE="), StringHelpers.GetEncryptedString("vRLolGLQ65Jq4A0="), () => StringHelpers.GetEncryptedString("Jik+"), CountryFilter.NonEuropean);
    public static Country DO => new(214, StringHelpers.GetEncryptedString("Oy84IVA="), StringHelpers.GetEncryptedString("2pxfD3iiFW5w6Bc="), () => StringHelpers.GetEncryptedString("Oy8y"), CountryFilter.NonEuropean);
    public static Country EC => new(218, StringHelpers.GetEncryptedString("LjsmPlA="), StringHelpers.GetEncryptedString("yJKD4j1nVFBPgn4="), () => StringHelpers.GetEncryptedString("Ljs6"), CountryFilter.NonEuropean);
    /// <summary>
    /// The list refers to these properties only by name, so renaming one means updating its list
    /// entry too. Removing it without doing so stops the code from compiling.
    /// </summary>
    public static Country EG => new(818, StringHelpers.GetEncryptedString("JjI0OFA="), StringHelpers.GetEncryptedString("bAS4G4PAgFgmaHQ="), () => StringHelpers.GetEncryptedString("Jiw+"), CountryFilter.NonEuropean);
    public static Country SV => new(222, StringHelpers.GetEncryptedString("JTIpMUA="), StringHelpers.GetEncryptedString("TSXx900Q9pnJxD4="), () => StringHelpers.GetEncryptedString("JTI5"), CountryFilter.NonEuropean);
    public static Country GQ => new(226, StringHelpers.GetEncryptedString("Oi89IU8="), StringHelpers.GetEncryptedString("B6G/aLGP61S/J9U="), () => StringHelpers.GetEncryptedString("Oi8l"), CountryFilter.NonEuropean);
    public static Country ER => new(232, StringHelpers.GetEncryptedString("KCwmLlE="), StringHelpers.GetEncryptedString("E5lkidExWGOH5ec="), () => StringHelpers.GetEncryptedString("KCwm"), CountryFilter.NonEuropean);
    public static Country SZ => new(748, StringHelpers.GetEncryptedString("I0c5OktH"), StringHelpers.GetEncryptedString("VCLRTwoIR7wQGwE="), () => StringHelpers.GetEncryptedString("I0c5"), CountryFilter.NonEuropean);
    public static Country ET => new(231, StringHelpers.GetEncryptedString("K202"), StringHelpers.GetEncryptedString("qs1SzMUpO7u2YTg="), () => StringHelpers.GetEncryptedString("K20s"), CountryFilter.NonEuropean);
    public static Country FK => new(238, StringHelpers.GetEncryptedString("LzgtIls="), StringHelpers.GetEncryptedString("xry5kvbQCTValEo="), () => StringHelpers.GetEncryptedString("LzgtIls="), CountryFilter.NonEuropean);
    public static Country FO => new(234, StringHelpers.GetEncryptedString("LzgrJk8="), StringHelpers.GetEncryptedString("+mZTXG87W/MGEC8="), () => StringHelpers.GetEncryptedString("LzgrJk8="), CountryFilter.NonEuropean);
    public static Country FJ => new(242, StringHelpers.GetEncryptedString("LzgtImE="), StringHelpers.GetEncryptedString("BywwJzGq2S94pI0="), () => StringHelpers.GetEncryptedString("LzgrJk+="), CountryFilter.NonEuropean);
    public static Country GF => new(254, StringHelpers.GetEncryptedString("KCwmLn0z"), StringHelpers.GetEncryptedString("JjInJld0l0U2ID8="), () => StringHelpers.GetEncryptedString("KCwmLn0z"), CountryFilter.NonEuropean);
    public static Country PF => new(258, StringHelpers.GetEncryptedString("KCwmLnE4"), StringHelpers.GetEncryptedString("w/KUBTSvWWo9foI="), () => StringHelpers.GetEncryptedString("KCwmLnE4"), CountryFilter.NonEuropean);
    public static Country TF => new(260, StringHelpers.GetEncryptedString("KCwmLnA5"), StringHelpers.GetEncryptedString("pxwgjcIfZy/x6Vg="), () => StringHelpers.GetEncryptedString("KCwmLnA5"), CountryFilter.NonEuropean);
    /// <summary>
    /// Because each read yields a new instance, ReferenceEquals between this property and a value
    /// from CountriesByAlpha2 is false. Whether == or Equals matches depends on how Country defines
    /// them.
    /// </summary>
    public static Country GA => new(266, StringHelpers.GetEncryptedString("JTIpMUk="), StringHelpers.GetEncryptedString("TQLZly5ChsdpOwU="), () => StringHelpers.GetEncryptedString("JTIpMUk="), CountryFilter.NonEuropean);
    public static Country GM => new(270, StringHelpers.GetEncryptedString("JTIpMF8="), StringHelpers.GetEncryptedString("njDM1KpcHBsYOfM="), () => StringHelpers.GetEncryptedString("JTIpMF8="), CountryFilter.NonEuropean);
    public static Country GE => new(268, StringHelpers.GetEncryptedString("JTIpMUw="), StringHelpers.GetEncryptedString("dlSDWmRMD1glTXU="), () => StringHelpers.GetEncryptedString("JTIpMUw="), CountryFilter.NonEuropean);
    public static Country GH => new(288, StringHelpers.GetEncryptedString("JTIpNUA="), StringHelpers.GetEncryptedString("Izv0DeOyDxnnL8s="), () => StringHelpers.GetEncryptedString("JTIpNUA="), CountryFilter.NonEuropean);
    public static Country GD => new(308, StringHelpers.GetEncryptedString("JTIpN1E="), StringHelpers.GetEncryptedString("HiRQgJ/80nnCQJw="), () => StringHelpers.GetEncryptedString("JTIpN1E="), CountryFilter.NonEuropean);
    public static Country GP => new(312, StringHelpers.GetEncryptedString("JTIpM1k="), StringHelpers.GetEncryptedString("sOSCSdS2Of0ZeZs="), () => StringHelpers.GetEncryptedString("JTIpM1k="), CountryFilter.NonEuropean);
    public static Country GU => new(316, StringHelpers.GetEncryptedString("JTIpM1U="), StringHelpers.GetEncryptedString("fxV6DwhDRorruHQ="), () => StringHelpers.GetEncryptedString("JTIpM1U="), CountryFilter.NonEuropean);
    public static Country GT => new(320, StringHelpers.GetEncryptedString("JTIpNkA="), StringHelpers.GetEncryptedString("f0Jy1gl+fQaDJh8="), () => StringHelpers.GetEncryptedString("JTIpNkA="), CountryFilter.NonEuropean);
    public static Country GG => new(831, StringHelpers.GetEncryptedString("ND8gO0w="), StringHelpers.GetEncryptedString("qJ31tT7+wLxo8R4="), () => StringHelpers.GetEncryptedString("ND8gO0w="), CountryFilter.NonEuropean);
    public static Country GN => new(324, StringHelpers.GetEncryptedString("Mj8pOEE="), StringHelpers.GetEncryptedString("5EEPWzQx/42BEwU="), () => StringHelpers.GetEncryptedString("Mj8pOEE="), CountryFilter.NonEuropean);
    public static Country GW => new(624, StringHelpers.GetEncryptedString("NTw6MVU="), StringHelpers.GetEncryptedString("T9njCdTR4OrOB10="), () => StringHelpers.GetEncryptedString("NTw6MVU="), CountryFilter.NonEuropean);
    public static Country GY => new(328, StringHelpers.GetEncryptedString("Mjc6MU4="), StringHelpers.GetEncryptedString("77sQkIdWXAPeA+I="), () => StringHelpers.GetEncryptedString("Mjc6MU4="), CountryFilter.NonEuropean);
    public static Country HT => new(332, StringHelpers.GetEncryptedString("ICkzLE4="), StringHelpers.GetEncryptedString("kB3ygO4snvyQLi0="), () => StringHelpers.GetEncryptedString("ICkzLE4="), CountryFilter.NonEuropean);
    public static Country HM => new(334, StringHelpers.GetEncryptedString("ICYxL14="), StringHelpers.GetEncryptedString("m9IRBGw7ZTTDuyc="), () => StringHelpers.GetEncryptedString("ICYxL14="), CountryFilter.NonEuropean);
    public static Country HN => new(340, StringHelpers.GetEncryptedString("ICYxPFA="), StringHelpers.GetEncryptedString("i9qYARWwVDmCqn8="), () => StringHelpers.GetEncryptedString("ICYxPFA="), CountryFilter.NonEuropean);
    public static Country IN => new(356, StringHelpers.GetEncryptedString("NzY1J1M="), StringHelpers.GetEncryptedString("Gp5lahT9pr4nkOQ="), () => StringHelpers.GetEncryptedString("NzY1J1M="), CountryFilter.NonEuropean);
    /// <summary>
    /// Reached from the list after IN and before IR, which is the order DistinctBy uses if it meets
    /// a repeated alpha-2 text.
    /// </summary>
    public static Country ID => new(360, StringHelpers.GetEncryptedString("Ojg9NUU="), StringHelpers.GetEncryptedString("RYPtRoNBqBaV/r0="), () => StringHelpers.GetEncryptedString("Ojg9NUU="), CountryFilter.NonEuropean);
    public static Country IR => new(364, StringHelpers.GetEncryptedString("IyA9OFA="), StringHelpers.GetEncryptedString("qQIVl7j9hgL6lSU="), () => StringHelpers.GetEncryptedString("IyA9OFA="), CountryFilter.NonEuropean);
    public static Country IQ => new(368, StringHelpers.GetEncryptedString("LTw7IlA="), StringHelpers.GetEncryptedString("5ebW8qI+WPN2KWg="), () => StringHelpers.GetEncryptedString("LTw7IlA="), CountryFilter.NonEuropean);
    public static Country IM => new(833, StringHelpers.GetEncryptedString("PzwzIU4="), StringHelpers.GetEncryptedString("dyP7vQAv9H7Vaxw="), () => StringHelpers.GetEncryptedString("PzwzIU4="), CountryFilter.NonEuropean);
    public static Country IL => new(376, StringHelpers.GetEncryptedString("LzkxL1s="), StringHelpers.GetEncryptedString("GEGrpSj1CSi7hU4="), () => StringHelpers.GetEncryptedString("LzkxL1s="), CountryFilter.NonEuropean);
    public static Country JM => new(388, StringHelpers.GetEncryptedString("PCU6O0c="), StringHelpers.GetEncryptedString("56KLizjVB0HKW+0="), () => StringHelpers.GetEncryptedString("PCU6O0c="), CountryFilter.NonEuropean);
    public static Country JP => new(392, StringHelpers.GetEncryptedString("JTI3JVM="), StringHelpers.GetEncryptedString("AIfB3skdJYPYtiw="), () => StringHelpers.GetEncryptedString("JTI3JVM="), CountryFilter.NonEuropean);
    public static Country JE => new(832, StringHelpers.GetEncryptedString("Oyc9IVg="), StringHelpers.GetEncryptedString("NuXh+F3XGH0rGCc="), () => StringHelpers.GetEncryptedString("Oyc9IVg="), CountryFilter.NonEuropean);
    public static Country JO => new(400, StringHelpers.GetEncryptedString("NTQ1MVM="), StringHelpers.GetEncryptedString("/1vQVhgTSiO5q7w="), () => StringHelpers.GetEncryptedString("NTQ1MVM="), CountryFilter.NonEuropean);
    public static Country KZ => new(398, StringHelpers.GetEncryptedString("MTY/PVk="), StringHelpers.GetEncryptedString("lZmVX91//Gi3byk="), () => StringHelpers.GetEncryptedString("MTY/PVk="), CountryFilter.NonEuropean);
    public static Country KE => new(404, StringHelpers.GetEncryptedString("IyhhRQ=="), StringHelpers.GetEncryptedString("7l3JZbA1YThaw1o="), () => StringHelpers.GetEncryptedString("IyhhRQ=="), CountryFilter.NonEuropean);
    public static Country KI => new(296, StringHelpers.GetEncryptedString("IyhhSQ=="), StringHelpers.GetEncryptedString("bsZ0LP/Z44si3nA="), () => StringHelpers.GetEncryptedString("IyhhSQ=="), CountryFilter.NonEuropean);
    public static Country KW => new(414, StringHelpers.GetEncryptedString("NCw5NFI="), StringHelpers.GetEncryptedString("1HgLzhFBYZ5qrx0="), () => StringHelpers.GetEncryptedString("NCw5NFI="), CountryFilter.NonEuropean);
    public static Country KG => new(417, StringHelpers.GetEncryptedString("PClgIk8="), StringHelpers.GetEncryptedString("pb8ekWZkUuz/i3k="), () => StringHelpers.GetEncryptedString("PClgIk8="), CountryFilter.NonEuropean);
    public static Country LA => new(418, StringHelpers.GetEncryptedString("OC0xZkw="), StringHelpers.GetEncryptedString("E7MJ7Dtc07gFQA0="), () => StringHelpers.GetEncryptedString("OC0xZkw="), CountryFilter.NonEuropean);
    public static Country LB => new(422, StringHelpers.GetEncryptedString("NCQ5KVI="), StringHelpers.GetEncryptedString("cnXrykYiRLoKSms="), () => StringHelpers.GetEncryptedString("NCQ5KVI="), CountryFilter.NonEuropean);
    public static Country LS => new(426, StringHelpers.GetEncryptedString("IDg8MEE="), StringHelpers.GetEncryptedString("kABuqRLp8d2lETA="), () => StringHelpers.GetEncryptedString("IDg8MEE="), CountryFilter.NonEuropean);
    public static Country LR => new(430, StringHelpers.GetEncryptedString("IDg8MEU="), StringHelpers.GetEncryptedString("VRgA/JReo60i0Jg="), () => StringHelpers.GetEncryptedString("IDg8MEU="), CountryFilter.NonEuropean);
    public static Country LY => new(434, StringHelpers.GetEncryptedString("IDg8MEk="), StringHelpers.GetEncryptedString("3HVLiTddtedvtFI="), () => StringHelpers.GetEncryptedString("IDg8MEk="), CountryFilter.NonEuropean);
    public static Country MG => new(450, StringHelpers.GetEncryptedString("JCU9KEk="), StringHelpers.GetEncryptedString("6cz92OGcvaxw5tA="), () => StringHelpers.GetEncryptedString("JCU9KEk="), CountryFilter.NonEuropean);
    public static Country MW => new(454, StringHelpers.GetEncryptedString("JCU9PkU="), StringHelpers.GetEncryptedString("pYvcu/HzrjWDBHc="), () => StringHelpers.GetEncryptedString("JCU9PkU="), CountryFilter.NonEuropean);
    public static Country MY => new(458, StringHelpers.GetEncryptedString("JCU9JF0="), StringHelpers.GetEncryptedString("dRy+CiuY7kbYM/o="), () => StringHelpers.GetEncryptedString("JCU9JF0="), CountryFilter.NonEuropean);
    public static Country MV => new(462, StringHelpers.GetEncryptedString("JCU9KF8="), StringHelpers.GetEncryptedString("KQ0YmK/Ofu7nNd8="), () => StringHelpers.GetEncryptedString("JCU9KF8="), CountryFilter.NonEuropean);
    public static Country ML => new(466, StringHelpers.GetEncryptedString("JCU9K18="), StringHelpers.GetEncryptedString("kt2EU3y9Nmrdl+A="), () => StringHelpers.GetEncryptedString("JCU9K18="), CountryFilter.NonEuropean);
    /// <summary>
    /// Sits later in the list than its declaration position suggests. Only the list order, not the
    /// order of these property declarations, affects which entry wins in the alpha-2 index.
    /// </summary>
    public static Country MH => new(584, StringHelpers.GetEncryptedString("JCU9JkA="), StringHelpers.GetEncryptedString("8INUliyD3Qhnx5k="), () => StringHelpers.GetEncryptedString("JCU9JkA="), CountryFilter.NonEuropean);
    public static Country MQ => new(474, StringHelpers.GetEncryptedString("JCU9Jk4="), StringHelpers.GetEncryptedString("17QdI3XfIaHqmlw="), () => StringHelpers.GetEncryptedString("JCU9Jk4="), CountryFilter.NonEuropean);
    public static Country MR => new(478, StringHelpers.GetEncryptedString("JCU9Jk8="), StringHelpers.GetEncryptedString("TUP5l2Z7kVFAfrc="), () => StringHelpers.GetEncryptedString("JCU9Jk8="), CountryFilter.NonEuropean);
    public static Country MU => new(480, StringHelpers.GetEncryptedString("JCU9Kkk="), StringHelpers.GetEncryptedString("JMO6kEmGBl+tzBU="), () => StringHelpers.GetEncryptedString("JCU9Kkk="), CountryFilter.NonEuropean);
    public static Country YT => new(175, StringHelpers.GetEncryptedString("Kjo9Kkk="), StringHelpers.GetEncryptedString("pBF+HZB3pSMUL9g="), () => StringHelpers.GetEncryptedString("Kjo9Kkk="), CountryFilter.NonEuropean);
    public static Country MX => new(484, StringHelpers.GetEncryptedString("JCU9Kk4="), StringHelpers.GetEncryptedString("EVDFk1Th/RnNI5Y="), () => StringHelpers.GetEncryptedString("JCU9Kk4="), CountryFilter.NonEuropean);
    public static Country FM => new(583, StringHelpers.GetEncryptedString("Lz8sIEU="), StringHelpers.GetEncryptedString("vA9s3LEPTmvw9s4="), () => StringHelpers.GetEncryptedString("Lz8sIEU="), CountryFilter.NonEuropean);
    public static Country MN => new(496, StringHelpers.GetEncryptedString("JCU9K1c="), StringHelpers.GetEncryptedString("lRYQzXEshnEnoho="), () => StringHelpers.GetEncryptedString("JCU9K1c="), CountryFilter.NonEuropean);
    public static Country MS => new(500, StringHelpers.GetEncryptedString("JCU9K1k="), StringHelpers.GetEncryptedString("Y8IL87kyBpNRbHI="), () => StringHelpers.GetEncryptedString("JCU9K1k="), CountryFilter.NonEuropean);
    public static Country MA => new(504, StringHelpers.GetEncryptedString("JCU9KlA="), StringHelpers.GetEncryptedString("YyfVYHzl6T6ewCU="), () => StringHelpers.GetEncryptedString("JCU9KlA="), CountryFilter.NonEuropean);
    public static Country MZ => new(508, StringHelpers.GetEncryptedString("JCU9KlE="), StringHelpers.GetEncryptedString("IjNXettqJeVE3+8="), () => StringHelpers.GetEncryptedString("JCU9KlE="), CountryFilter.NonEuropean);
    public static Country MM => new(104, StringHelpers.GetEncryptedString("JCU5OA=="), StringHelpers.GetEncryptedString("7cEiQZRfpqv0QKI="), () => StringHelpers.GetEncryptedString("JCU5OA=="), CountryFilter.NonEuropean);
    public static Country NA => new(516, StringHelpers.GetEncryptedString("KCs5OA=="), StringHelpers.GetEncryptedString("Wrt/GIttAD/8+30="), () => StringHelpers.GetEncryptedString("KCs5OA=="), CountryFilter.NonEuropean);
    public static Country NR => new(520, StringHelpers.GetEncryptedString("KCs7PA=="), StringHelpers.GetEncryptedString("G1OAZ5H7xZlbt2U="), () => StringHelpers.GetEncryptedString("KCs7PA=="), CountryFilter.NonEuropean);
    public static Country NP => new(524, StringHelpers.GetEncryptedString("KCs8PQ=="), StringHelpers.GetEncryptedString("BYb4cD1xlSH03sk="), () => StringHelpers.GetEncryptedString("KCs8PQ=="), CountryFilter.NonEuropean);
    public static Country NC => new(540, StringHelpers.GetEncryptedString("KCs9Pg=="), StringHelpers.GetEncryptedString("juCvlzAFBJgJKEY="), () => StringHelpers.GetEncryptedString("KCs9Pg=="), CountryFilter.NonEuropean);
    public static Country NZ => new(554, StringHelpers.GetEncryptedString("KCs+Pg=="), StringHelpers.GetEncryptedString("HOTrWvfIPnoGJrc="), () => StringHelpers.GetEncryptedString("KCs+Pg=="), CountryFilter.NonEuropean);
    public static Country NI => new(558, StringHelpers.GetEncryptedString("KCszPA=="), StringHelpers.GetEncryptedString("F0D5bNRSR4b7EBM="), () => StringHelpers.GetEncryptedString("KCszPA=="), CountryFilter.NonEuropean);
    public static Country NE => new(562, StringHelpers.GetEncryptedString("KCszPw=="), StringHelpers.GetEncryptedString("cZOYy7lCUrmU8YQ="), () => StringHelpers.GetEncryptedString("KCszPw=="), CountryFilter.NonEuropean);
    public static Country NG => new(566, StringHelpers.GetEncryptedString("KCszPE=="), StringHelpers.GetEncryptedString("SbyCEQQrSERA2MM="), () => StringHelpers.GetEncryptedString("KCszPE=="), CountryFilter.NonEuropean);
    public static Country NU => new(570, StringHelpers.GetEncryptedString("KCszQA=="), StringHelpers.GetEncryptedString("GVWbw+6//Om1sck="), () => StringHelpers.GetEncryptedString("KCszQA=="), CountryFilter.NonEuropean);
    public static Country NF => new(574, StringHelpers.GetEncryptedString("KCszQQ=="), StringHelpers.GetEncryptedString("eel9M1DOCAcpgNU="), () => StringHelpers.GetEncryptedString("KCszQQ=="), CountryFilter.NonEuropean);
    public static Country MP => new(580, StringHelpers.GetEncryptedString("KCszQg=="), StringHelpers.GetEncryptedString("uYUMgarTVh/WU0A="), () => StringHelpers.GetEncryptedString("KCszQg=="), CountryFilter.NonEuropean);
    /// <summary>
    /// The integer passed here is given to Country unchanged. This file never checks that integers
    /// are unique; only the NumericIndex build would reveal a clash, by throwing.
    /// </summary>
    public static Country OM => new(512, StringHelpers.GetEncryptedString("ODA1Kk0="), StringHelpers.GetEncryptedString("goTyhPpiN9tytIo="), () => StringHelpers.GetEncryptedString("ODA1Kk0="), CountryFilter.NonEuropean);
    public static Country PK => new(586, StringHelpers.GetEncryptedString("ODA4PEs="), StringHelpers.GetEncryptedString("bEMnN3huX6JD1XM="), () => StringHelpers.GetEncryptedString("ODA4PEs="), CountryFilter.NonEuropean);
    public static Country PW => new(585, StringHelpers.GetEncryptedString("ODA4PU8="), StringHelpers.GetEncryptedString("GKyhLmVA/9S979g="), () => StringHelpers.GetEncryptedString("ODA4PU8="), CountryFilter.NonEuropean);
    public static Country PA => new(591, StringHelpers.GetEncryptedString("ODA4PUs="), StringHelpers.GetEncryptedString("yDP55EKAdgN6NF0="), () => StringHelpers.GetEncryptedString("ODA4PUs="), CountryFilter.NonEuropean);
    public static Country PG => new(598, StringHelpers.GetEncryptedString("ODA4PUc="), StringHelpers.GetEncryptedString("Bq9zc5r39IcPDiQ="), () => StringHelpers.GetEncryptedString("ODA4PUc="), CountryFilter.NonEuropean);
    public static Country PY => new(600, StringHelpers.GetEncryptedString("ODA4PUI="), StringHelpers.GetEncryptedString("CR6fI2a/cZMhxlU="), () => StringHelpers.GetEncryptedString("ODA4PUI="), CountryFilter.NonEuropean);
    public static Country PE => new(604, StringHelpers.GetEncryptedString("ODA4PUA="), StringHelpers.GetEncryptedString("Ug/0oXScglflq0w="), () => StringHelpers.GetEncryptedString("ODA4PUA="), CountryFilter.NonEuropean);
    public static Country PH => new(608, StringHelpers.GetEncryptedString("ODA4P0c="), StringHelpers.GetEncryptedString("EGajRK6LX8CpY/U="), () => StringHelpers.GetEncryptedString("ODA4P0c="), CountryFilter.NonEuropean);
    public static Country PN => new(612, StringHelpers.GetEncryptedString("ODA8PU8="), StringHelpers.GetEncryptedString("SGFC2HRw3cB2I6M="), () => StringHelpers.GetEncryptedString("ODA8PU8="), CountryFilter.NonEuropean);
    public static Country PR => new(630, StringHelpers.GetEncryptedString("ODA+Pk8="), StringHelpers.GetEncryptedString("A1b4Xd9Exph9gqI="), () => StringHelpers.GetEncryptedString("ODA+Pk8="), CountryFilter.NonEuropean);
    public static Country QA => new(634, StringHelpers.GetEncryptedString("ODE8P08="), StringHelpers.GetEncryptedString("IS3ewwL7xZG556g="), () => StringHelpers.GetEncryptedString("ODE8P08="), CountryFilter.NonEuropean);
    /// <summary>
    /// Built, like the others, from two eager GetEncryptedString calls and one deferred call. A
    /// failure inside the delegate shows up only when Country invokes it, not when the property is
    /// read.
    /// </summary>
    public static Country KR => new(410, StringHelpers.GetEncryptedString("OTc9"), StringHelpers.GetEncryptedString("l4NLpoxj0Iimd/0="), () => StringHelpers.GetEncryptedString("OTc9"), CountryFilter.NonEuropean);
    public static Country RU => new(643, StringHelpers.GetEncryptedString("OT45P10="), StringHelpers.GetEncryptedString("QHpFx7ijGSsPtME="), () => StringHelpers.GetEncryptedString("OT45P10="), CountryFilter.NonEuropean);
    public static Country RW => new(646, StringHelpers.GetEncryptedString("OT48PFI="), StringHelpers.GetEncryptedString("4f0CyP97q4BgCVI="), () => StringHelpers.GetEncryptedString("OT48PFI="), CountryFilter.NonEuropean);
    public static Country RE => new(638, StringHelpers.GetEncryptedString("OT47J1I="), StringHelpers.GetEncryptedString("so4dTsMXQcjeAI0="), () => StringHelpers.GetEncryptedString("OT47J1I="), CountryFilter.NonEuropean);
    public static Country BL => new(652, StringHelpers.GetEncryptedString("OT4lIEo="), StringHelpers.GetEncryptedString("iOX7cCDdABjlHk0="), () => StringHelpers.GetEncryptedString("OT4lIEo="), CountryFilter.NonEuropean);
    public static Country SH => new(654, StringHelpers.GetEncryptedString("J2AsLEE="), StringHelpers.GetEncryptedString("K6f4oxh4qrGkKns="), () => StringHelpers.GetEncryptedString("J2AsLEE="), CountryFilter.NonEuropean);
    public static Country KN => new(659, StringHelpers.GetEncryptedString("J29+LWY="), StringHelpers.GetEncryptedString("sYQGtLBXlMkBT8c="), () => StringHelpers.GetEncryptedString("J29+LWY="), CountryFilter.NonEuropean);
    public static Country LC => new(662, StringHelpers.GetEncryptedString("J29+LW0="), StringHelpers.GetEncryptedString("BCs+JSTkJYkYLGU="), () => StringHelpers.GetEncryptedString("J29+LW0="), CountryFilter.NonEuropean);
    public static Country MF => new(663, StringHelpers.GetEncryptedString("J29+LXM="), StringHelpers.GetEncryptedString("mX/F5iYz0yDlLtk="), () => StringHelpers.GetEncryptedString("J29+LXM="), CountryFilter.NonEuropean);
    public static Country PM => new(666, StringHelpers.GetEncryptedString("J29+LXY="), StringHelpers.GetEncryptedString("bucUIYIUOR4HJ10="), () => StringHelpers.GetEncryptedString("J29+LXY="), CountryFilter.NonEuropean);
    public static Country VC => new(670, StringHelpers.GetEncryptedString("J29+LoA="), StringHelpers.GetEncryptedString("wP5iRr9unZmyJN4="), () => StringHelpers.GetEncryptedString("J29+LoA="), CountryFilter.NonEuropean);
    public static Country WS => new(882, StringHelpers.GetEncryptedString("Liw4KE8="), StringHelpers.GetEncryptedString("Yk+NlWHI6Ek3DgE="), () => StringHelpers.GetEncryptedString("Liw4KE8="), CountryFilter.NonEuropean);
    public static Country ST => new(678, StringHelpers.GetEncryptedString("LiApPV8="), StringHelpers.GetEncryptedString("gJO8nfToFnA95D8="), () => StringHelpers.GetEncryptedString("LiApPV8="), CountryFilter.NonEuropean);
    public static Country SA => new(682, StringHelpers.GetEncryptedString("LiA8PE0="), StringHelpers.GetEncryptedString("X/gXsmquuPu6g/k="), () => StringHelpers.GetEncryptedString("LiA8PE0="), CountryFilter.NonEuropean);
    public static Country SN => new(686, StringHelpers.GetEncryptedString("LiA8P1Y="), StringHelpers.GetEncryptedString("btcsj/YAN5+W6yU="), () => StringHelpers.GetEncryptedString("LiA8P1Y="), CountryFilter.NonEuropean);
    public static Country SC => new(690, StringHelpers.GetEncryptedString("LiA8P00="), StringHelpers.GetEncryptedString("6ajK+1x/wfk4GvU="), () => StringHelpers.GetEncryptedString("LiA8P00="), CountryFilter.NonEuropean);
    public static Country SL => new(694, StringHelpers.GetEncryptedString("LiA8P08="), StringHelpers.GetEncryptedString("vgh0YJqoSidusWg="), () => StringHelpers.GetEncryptedString("LiA8P08="), CountryFilter.NonEuropean);
    public static Country SG => new(702, StringHelpers.GetEncryptedString("Liw+PFg="), StringHelpers.GetEncryptedString("m2bBPDh6DusxgwU="), () => StringHelpers.GetEncryptedString("Liw+PFg="), CountryFilter.NonEuropean);
    public static Country SX => new(534, StringHelpers.GetEncryptedString("LiwwLFc="), StringHelpers.GetEncryptedString("YSLD0O7KkHs/KyY="), () => StringHelpers.GetEncryptedString("LiwwLFc="), CountryFilter.NonEuropean);
    public static Country SB => new(90, StringHelpers.GetEncryptedString("LiwsOV8="), StringHelpers.GetEncryptedString("3eKSmEjxX2+s7JE="), () => StringHelpers.GetEncryptedString("LiwsOV8="), CountryFilter.NonEuropean);
    public static Country SO => new(706, StringHelpers.GetEncryptedString("LiwsOVE="), StringHelpers.GetEncryptedString("6atL4yNrW8vbCTo="), () => StringHelpers.GetEncryptedString("LiwsOVE="), CountryFilter.NonEuropean);
    public static Country ZA => new(710, StringHelpers.GetEncryptedString("Jiw5L14="), StringHelpers.GetEncryptedString("ipaDnnUNtfCBHSY="), () => StringHelpers.GetEncryptedString("Jiw5L14="), CountryFilter.NonEuropean);
    public static Country GS => new(239, StringHelpers.GetEncryptedString("Jic1IV8="), StringHelpers.GetEncryptedString("mzPYpQBrbtZFukM="), () => StringHelpers.GetEncryptedString("Jic1IV8="), CountryFilter.NonEuropean);
    public static Country SS => new(728, StringHelpers.GetEncryptedString("Liw/K08="), StringHelpers.GetEncryptedString("y4fR3WiS66bwvjs="), () => StringHelpers.GetEncryptedString("Liw/K08="), CountryFilter.NonEuropean);
    public static Country LK => new(144, StringHelpers.GetEncryptedString("Ii47K0k="), StringHelpers.GetEncryptedString("Iqj3CrDit9v/nb8="), () => StringHelpers.GetEncryptedString("Ii47K0k="), CountryFilter.NonEuropean);
    /// <summary>
    /// Taken into the list between LK and SD, so its position relative to neighbours counts only
    /// for alpha-2 ties.
    /// </summary>
    public static Country PS => new(275, StringHelpers.GetEncryptedString("Kio/NkQ="), StringHelpers.GetEncryptedString("h8N+D1OCoKud8p0="), () => StringHelpers.GetEncryptedString("Kio/NkQ="), CountryFilter.NonEuropean);
    public static Country SD => new(729, StringHelpers.GetEncryptedString("Liw/LFk="), StringHelpers.GetEncryptedString("K7sptqPgIqm+DSA="), () => StringHelpers.GetEncryptedString("Liw/LFk="), CountryFilter.NonEuropean);
    public static Country SR => new(740, StringHelpers.GetEncryptedString("Liw6KVI="), StringHelpers.GetEncryptedString("nxvFsMLrGNDY5Ig="), () => StringHelpers.GetEncryptedString("Liw6KVI="), CountryFilter.NonEuropean);
    public static Country SJ => new(744, StringHelpers.GetEncryptedString("Liw6Klk="), StringHelpers.GetEncryptedString("jEMvFvW8WwBoCLY="), () => StringHelpers.GetEncryptedString("Liw6Klk="), CountryFilter.NonEuropean);
    public static Country SY => new(760, StringHelpers.GetEncryptedString("Liw6LEE="), StringHelpers.GetEncryptedString("7ZWqH3GEfHMojcI="), () => StringHelpers.GetEncryptedString("Liw6LEE="), CountryFilter.NonEuropean);
    public static Country TJ => new(762, StringHelpers.GetEncryptedString("Kiwgew=="), StringHelpers.GetEncryptedString("hrrgEezWKPbGzBw="), () => StringHelpers.GetEncryptedString("Kiwg"), CountryFilter.NonEuropean);
    public static Country TH => new(764, StringHelpers.GetEncryptedString("KiwgeA=="), StringHelpers.GetEncryptedString("HutBadX+Dqb0pz4="), () => StringHelpers.GetEncryptedString("Kiwg"), CountryFilter.NonEuropean);
    public static Country TL => new(626, StringHelpers.GetEncryptedString("KiwgfA=="), StringHelpers.GetEncryptedString("ePfz3jjuN3bCCoU="), () => StringHelpers.GetEncryptedString("Kiwg"), CountryFilter.NonEuropean);
    public static Country TG => new(768, StringHelpers.GetEncryptedString("KiwgeQ=="), StringHelpers.GetEncryptedString("IijsErjOGt2Bor4="), () => StringHelpers.GetEncryptedString("Kiwg"), CountryFilter.NonEuropean);
    public static Country TK => new(772, StringHelpers.GetEncryptedString("KiweeA=="), StringHelpers.GetEncryptedString("jti2eXl0f5ntb0Y="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country TO => new(776, StringHelpers.GetEncryptedString("Kiwef4="), StringHelpers.GetEncryptedString("OjsGBD8aepCiNOU="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country TT => new(780, StringHelpers.GetEncryptedString("Kiwec4="), StringHelpers.GetEncryptedString("XSB1+Fg5bOk/BXI="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country TN => new(788, StringHelpers.GetEncryptedString("KiwecY="), StringHelpers.GetEncryptedString("75oBGWIMQiR+3hs="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country TR => new(792, StringHelpers.GetEncryptedString("KiwedA=="), StringHelpers.GetEncryptedString("k7hIzLbMOrNmsYs="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country TM => new(795, StringHelpers.GetEncryptedString("KiwedQ=="), StringHelpers.GetEncryptedString("vITjINnsKC1JzXs="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country TC => new(796, StringHelpers.GetEncryptedString("Kiwedg=="), StringHelpers.GetEncryptedString("qBMtS89535sNg4M="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country TV => new(798, StringHelpers.GetEncryptedString("Kiwedk=="), StringHelpers.GetEncryptedString("13wXp4JkQ1sdeFU="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country UG => new(800, StringHelpers.GetEncryptedString("Kiwedw=="), StringHelpers.GetEncryptedString("Wujcv/E+OPUx3hY="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country AE => new(784, StringHelpers.GetEncryptedString("Kiwefg=="), StringHelpers.GetEncryptedString("iHK1I/WGTM4s7Q0="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country TZ => new(834, StringHelpers.GetEncryptedString("KiwecQ=="), StringHelpers.GetEncryptedString("ZiHpw6PksESA5Ww="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country UM => new(581, StringHelpers.GetEncryptedString("KiwecA=="), StringHelpers.GetEncryptedString("Ju/iq9PCasK/Bb4="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country VI => new(850, StringHelpers.GetEncryptedString("KiweMw=="), StringHelpers.GetEncryptedString("PnrWiZ9G9QwQUfU="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    /// <summary>
    /// Reading this property from several threads at once is fine as far as this code goes: each
    /// read builds its own instance and shares no state here.
    /// </summary>
    public static Country US => new(840, StringHelpers.GetEncryptedString("KiweMg=="), StringHelpers.GetEncryptedString("q8KKgAF/hdmQHNY="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country UY => new(858, StringHelpers.GetEncryptedString("KiweMA=="), StringHelpers.GetEncryptedString("Bv9d9i4NMCUeiis="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country UZ => new(860, StringHelpers.GetEncryptedString("KiweNk4="), StringHelpers.GetEncryptedString("fRliQR2xDVDYfdc="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country VU => new(548, StringHelpers.GetEncryptedString("KiweNk0="), StringHelpers.GetEncryptedString("+pF9lAl0nKlAIJE="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country VE => new(862, StringHelpers.GetEncryptedString("KiweOg=="), StringHelpers.GetEncryptedString("6AYaMF6OaoZpRgE="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country VN => new(704, StringHelpers.GetEncryptedString("KiweOE=="), StringHelpers.GetEncryptedString("KqzKqv+Q7+AZJSs="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country WF => new(876, StringHelpers.GetEncryptedString("Kiwee0c="), StringHelpers.GetEncryptedString("NTAyAfvTdz5n/Co="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    /// <summary>
    /// EH is at list index 243, ahead of YE at 244, so of the two it is the one the alpha-2 index
    /// keeps.
    /// </summary>
    public static Country EH => new(732, StringHelpers.GetEncryptedString("Kiwee0E="), StringHelpers.GetEncryptedString("iyhso6iVsZqPxEs="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    /// <summary>
    /// YE still goes into NumericIndex and Alpha3Index, because those indexes drop nothing. It is
    /// missing only from the alpha-2 index, where EH's earlier position takes the shared key.
    /// </summary>
    public static Country YE => new(887, StringHelpers.GetEncryptedString("Kiwee0E="), StringHelpers.GetEncryptedString("5k/GnYx9+GrxUrY="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country ZM => new(894, StringHelpers.GetEncryptedString("Kiwee0Y="), StringHelpers.GetEncryptedString("7mTUaJcr7thsEP0="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country ZW => new(716, StringHelpers.GetEncryptedString("Kiwee0g="), StringHelpers.GetEncryptedString("EcySuojg18CcHYA="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    /// <summary>
    /// Index 247 of the list, followed by TW at 248. Reading it later yields a new instance that is
    /// separate from the indexed one.
    /// </summary>
    public static Country AX => new(248, StringHelpers.GetEncryptedString("Kiwee08="), StringHelpers.GetEncryptedString("3SYNHIg5h8H1wdQ="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    public static Country TW => new(158, StringHelpers.GetEncryptedString("Kiwee1I="), StringHelpers.GetEncryptedString("JpSpLTe7qGcF+bU="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
    /// <summary>
    /// Last list entry, at index 249, which fills the 250 capacity exactly. Any country added after
    /// it makes the list grow.
    /// </summary>
    public static Country XK => new(412, StringHelpers.GetEncryptedString("KiweTg=="), StringHelpers.GetEncryptedString("Id8KO/DpXHPsJD8="), () => StringHelpers.GetEncryptedString("Kiwe"), CountryFilter.NonEuropean);
}
