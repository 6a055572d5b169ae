namespace VellaLio.Infrastructure.Localization;

// Written for the build: how closely a text must be translated (TrF fixed, TrA approximate, TrX free).
public enum TraducType
{
    Fijo,
    Aprox,
    Libre,
}
