// Identifier enums that VellaLioTaxes's classes name but no file of Back end declares.
// Written from their use (members named by the callers only).
namespace VellaLio.Taxes
{
    /// <summary>Tax that a document or line is charged with.</summary>
    public enum TaxDefinitionID
    {
        IVA,
        ES_IVA,
        CANARIAS_IGIC,
        CEME_IPSI,
        ANDORRA_IGI,
        EXENTO_RETENCIONES,
        OTROS
    }

    /// <summary>Where the tax amounts are rounded: per line (item) or on the document footer.</summary>
    public enum TaxRoundingModeID
    {
        LinePreference,
        FooterPreference,
        RedondearArticulo,
        RedondearEnCabecera
    }

    /// <summary>A tax bracket's scope: goods, services or both.</summary>
    public enum ProductOrServiceOrAny
    {
        Product,
        Service,
        Any
    }

    /// <summary>Fiscal control system of a tax agency.</summary>
    public enum FiscalControlID
    {
        NONE,
        VERIFACTU,
        TBAI_ARABA,
        TBAI_BIZKAIA,
        TBAI_GIPUZKOA
    }

    /// <summary>Fiscal control family, as licensed.</summary>
    public enum FiscalControlLiceID
    {
        NONE,
        VERIFACTU,
        TBAI
    }

    /// <summary>Tax agencies.</summary>
    public enum TaxAgencyID
    {
        AEAT,
        ARABA,
        BIZKAIA,
        GIPUZKOA,
        NAVARRA,
        ANDORRA,
        OTROS_PAISES
    }

    /// <summary>Which countries a country belongs with.</summary>
    public enum CountryFilter
    {
        NonEuropean,
        European,
        EuropeanUnion
    }
}

namespace VellaLio.Taxes.X509Certificate
{
    /// <summary>Kind of a tax certificate, read off its subject.</summary>
    public enum CertificateType
    {
        Person,
        SelfEmployed,
        CompanySeal,
        RepresentationOfLegalEntity,
        Device,
        DEV_MasterResponsable
    }
}

namespace VellaLio.Taxes.VeriFactu
{
    /// <summary>VERI*FACTU mode (records sent to the agency) or not.</summary>
    public enum VeriFactuModo
    {
        NoVeriFactu,
        VeriFactu
    }

    /// <summary>Hash algorithm of the chain (the agency's code 01 is SHA-256).</summary>
    public enum VeriFactuTipoHuella
    {
        SHA_256,
        Item01_SHA256 = SHA_256
    }

    namespace ValidadorNO_VF
    {
        /// <summary>Integrity checks to run over a chain of records.</summary>
        [Flags]
        public enum ValidationProceses
        {
            SelfHash = 1,
            SelfSignature = 2,
            ChainInfo = 4,
            ChainDates = 8
        }
    }
}

namespace VellaLio.Taxes.WebService
{
    /// <summary>Outcome of a submission to the tax agency.</summary>
    public enum EstadoEnvio
    {
        SinEnvios,
        Correcto,
        ParcialmenteCorrecto,
        Incorrecto
    }
}

namespace VellaLio.Taxes.WebService
{
    /// <summary>Whether the tax agency reports an earlier rejection of a resent record.</summary>
    public enum EstadoRechazoPrevio
    {
        SinRechazoPrevio,
        ConRechazoPrevio,
        NoEstaRegistrado
    }
}
