/*
 * Builds a fixed catalogue of sample tax brackets as public static fields. The first seven fields
 * tax with TaxDefinition_Set.ES_IVA and the rest with TaxDefinition_Set.CANARIAS_IGIC. Each
 * bracket pairs an ID, a name from _RBTB, a main tax and an operation code with a Periods list
 * holding exactly one TaxBracketPeriod, which carries a main percentage and a surcharge
 * percentage. The fields are created by static initializers, so they exist as soon as the class is
 * first touched and need no setup call.
 */
using VellaLio.Taxes.ES;
using System;

namespace VellaLio.Taxes;

/// <summary>
/// IDs are unique within this class, with 1 to 7 used for IVA brackets and 11 to 18 for IGIC
/// brackets, leaving 8 to 10 unused.
/// </summary>
public static class TaxBracket_Example
{
    /// <summary>
    /// The general IVA bracket pairs a 21 main percentage with a 5.2 surcharge. IVA_TABACO uses the
    /// same main percentage, so only the surcharge, ID and name tell them apart.
    /// </summary>
    public static TaxBracket IVA_GENERAL = new TaxBracket
    {
        ID = 1,
        Name = _RBTB.IVA_PENINSULA_BALEARES_ES,
        MainTax = TaxDefinition_Set.ES_IVA,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                // No start date is set in any period here, only this end date, and since each
                // bracket has one period, the same percentages hold for every date up to it.
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 21,
                SurchargeTaxPercentage = 5.2m
            }
        ]
    };

    /// <summary>
    /// Unlike the IGIC brackets, the IVA surcharges are not a fixed share of the main percentage:
    /// 21 gives 5.2 and 10 gives 1.4.
    /// </summary>
    public static TaxBracket IVA_REDUCIDO = new TaxBracket
    {
        ID = 2,
        Name = _RBTB.IVA_REDUCIDO_10_ES,
        MainTax = TaxDefinition_Set.ES_IVA,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 10,
                SurchargeTaxPercentage = 1.4m
            }
        ]
    };

    /// <summary>
    /// The two super-reduced IVA brackets differ only in ID, name and rates: 4 with 0.5 here and 5
    /// with 0.62 in IVA_SUPERREDUCIDO_B.
    /// </summary>
    public static TaxBracket IVA_SUPERREDUCIDO_A = new TaxBracket
    {
        ID = 3,
        Name = _RBTB.IVA_SUPERREDUCIDO_4_ES,
        MainTax = TaxDefinition_Set.ES_IVA,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 4,
                SurchargeTaxPercentage = .5m
            }
        ]
    };

    public static TaxBracket IVA_SUPERREDUCIDO_B = new TaxBracket
    {
        ID = 4,
        Name = _RBTB.IVA_SUPERREDUCIDO_5_ES,
        MainTax = TaxDefinition_Set.ES_IVA,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 5,
                SurchargeTaxPercentage = .62m
            }
        ]
    };

    /// <summary>
    /// Both rates are zero, yet the operation stays T00_NoExentaSinInversionSujetoPasivo, so this
    /// bracket is a taxed operation at zero percent rather than an exempt one.
    /// </summary>
    public static TaxBracket IVA_PRIMERA_NECESIDAD = new TaxBracket
    {
        ID = 5,
        Name = _RBTB.IVA_SUPERREDUCIDO_0_PRIMERA_NECESIDAD_ES,
        MainTax = TaxDefinition_Set.ES_IVA,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 0,
                SurchargeTaxPercentage = 0
            }
        ]
    };

    /// <summary>
    /// This is the only bracket using T01_ExentaPorArt20. Its rates equal those of
    /// IVA_PRIMERA_NECESIDAD, so code that must tell exempt from zero-rated has to read
    /// ES_OperacionIVA, not the percentages.
    /// </summary>
    public static TaxBracket IVA_EXENTO = new TaxBracket
    {
        ID = 6,
        Name = _RBTB.ES_IVA_EXENTO,
        MainTax = TaxDefinition_Set.ES_IVA,
        ES_OperacionIVA = OperacionIVA_Set.T01_ExentaPorArt20,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 0,
                SurchargeTaxPercentage = 0
            }
        ]
    };

    public static TaxBracket IVA_TABACO = new TaxBracket
    {
        ID = 7,
        Name = _RBTB.IVA_TABACO_ES,
        MainTax = TaxDefinition_Set.ES_IVA,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 21,
                SurchargeTaxPercentage = 1.75m
            }
        ]
    };

    /// <summary>
    /// The IGIC brackets still fill ES_OperacionIVA, all with T00_NoExentaSinInversionSujetoPasivo.
    /// IGIC_CERO has the same zero rates as IVA_PRIMERA_NECESIDAD but a different MainTax.
    /// </summary>
    public static TaxBracket IGIC_CERO = new TaxBracket
    {
        ID = 11,
        Name = _RBTB.IGIC_CERO_ES,
        MainTax = TaxDefinition_Set.CANARIAS_IGIC,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 0,
                SurchargeTaxPercentage = 0
            }
        ]
    };

    /// <summary>
    /// In every IGIC bracket the surcharge is one tenth of the main percentage, for example 3.0
    /// gives 0.3 here and 13.5 gives 1.35 in IGIC_INCREMENTADO_B.
    /// </summary>
    public static TaxBracket IGIC_REDUCIDO_A = new TaxBracket
    {
        ID = 12,
        Name = _RBTB.IGIC_REDUCIDO_0NE_ES,
        MainTax = TaxDefinition_Set.CANARIAS_IGIC,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 3.0m,
                SurchargeTaxPercentage = .3m
            }
        ]
    };

    public static TaxBracket IGIC_REDUCIDO_B = new TaxBracket
    {
        ID = 13,
        Name = _RBTB.IGIC_REDUCIDO_5NE_ES,
        MainTax = TaxDefinition_Set.CANARIAS_IGIC,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 5.0m,
                SurchargeTaxPercentage = .5m
            }
        ]
    };

    public static TaxBracket IGIC_GENERAL = new TaxBracket
    {
        ID = 14,
        Name = _RBTB.IGIC_GENERAL_ES,
        MainTax = TaxDefinition_Set.CANARIAS_IGIC,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 7.0m,
                SurchargeTaxPercentage = .7m
            }
        ]
    };

    /// <summary>
    /// The three increased IGIC brackets rise in order of ID: 9.5 for ID 15, 13.5 for ID 16 and 15
    /// for ID 17.
    /// </summary>
    public static TaxBracket IGIC_INCREMENTADO_A = new TaxBracket
    {
        ID = 15,
        Name = _RBTB.IGIC_INCREMENTADO_95_ES,
        MainTax = TaxDefinition_Set.CANARIAS_IGIC,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 9.50m,
                SurchargeTaxPercentage = .95m
            }
        ]
    };

    public static TaxBracket IGIC_INCREMENTADO_B = new TaxBracket
    {
        ID = 16,
        Name = _RBTB.IGIC_INCREMENTADO_135_ES,
        MainTax = TaxDefinition_Set.CANARIAS_IGIC,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 13.5m,
                SurchargeTaxPercentage = 1.35m
            }
        ]
    };

    public static TaxBracket IGIC_INCREMENTADO_C = new TaxBracket
    {
        ID = 17,
        Name = _RBTB.IGIC_INCREMENTADO_15_ES,
        MainTax = TaxDefinition_Set.CANARIAS_IGIC,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 15,
                SurchargeTaxPercentage = 1.5m
            }
        ]
    };

    /// <summary>
    /// IGIC_TABACO takes _RBTB.IVA_TABACO_ES as its name, the same Name value as IVA_TABACO, so
    /// Name alone does not separate them. Use ID 18 or MainTax instead.
    /// </summary>
    public static TaxBracket IGIC_TABACO = new TaxBracket
    {
        ID = 18,
        Name = _RBTB.IVA_TABACO_ES,
        MainTax = TaxDefinition_Set.CANARIAS_IGIC,
        ES_OperacionIVA = OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
        Periods = [
            new TaxBracketPeriod
            {
                // With a 20 main percentage, the one-tenth pattern of the IGIC brackets gives the
                // surcharge of 2.
                EndOfValidity = new DateOnly(2100, 1, 1),
                MainTaxPercentage = 20,
                SurchargeTaxPercentage = 2
            }
        ]
    };

}
