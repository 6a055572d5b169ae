using VellaLio.Taxes.ES;
using VellaLio.Infrastructure;

namespace VellaLio.Taxes;

/// <summary>
/// Class containing legal information about the buyer.
/// </summary>
public class BuyerInfo
{
    /// <summary>
    /// Residence country for the buyer.
    /// </summary>
    public required Country ResidenceCountry;

    /// <summary>
    /// Document type for the buyer.
    /// </summary>
    public required IdDocumentTypeID DocumentTypeID;

    /// <summary>
    /// Document number for the buyer.
    /// </summary>
    public required string DocumentID;

    /// <summary>
    /// Name of the buyer.<br/>
    /// <br/>
    /// If it is a natural person, the 'surname1' will be the first surname of the person 
    /// and the 'surname2' will be the second surname of the person.<br/>
    /// <br/>
    /// If it is a legal person, the 'surname1' and 'surname2' can be padded to an empty value.
    /// </summary>
    public required string Name;

    /// <summary>
    /// Surname1 of the buyer.<br/>
    /// <br/>
    /// If it is a natural person, the 'surname1' will be the first surname of the person and the 'surname2' will be the second surname of the person.<br/>
    /// <br/>
    /// If it is a legal person, the 'surname1' and 'surname2' can be padded to an empty value.
    /// </summary>
    public required string Surname1;

    /// <summary>
    /// Surname2 of the buyer.<br/>
    /// <br/>
    /// If it is a natural person, the 'surname1' will be the first surname of the person and the 'surname2' will be the second surname of the person.<br/>
    /// <br/>
    /// If it is a legal person, the 'surname1' and 'surname2' can be padded to an empty value.
    /// </summary>
    public required string Surname2;

    /// <summary>
    /// Postal address of the buyer.
    /// </summary>
    public required string Address;

    /// <summary>
    /// Postal code of the buyer.
    /// </summary>
    public required string PostalCode;

    /// <summary>
    /// The invoice issuer type for the buyer.
    /// </summary>
    public required InvoiceIssuerType InvoiceIssuerType;

    /// <summary>
    /// Optional field for forcing the value of the 'IVA operation mode' for the current invoice.
    /// </summary>
    public ModoOperacionIvaID? ModoOperacionIvaForzado;

    /// <summary>
    /// Gets the full name of the buyer.
    /// </summary>
    public string GetFullName()
    {
        switch (InvoiceIssuerType)
        {
            case InvoiceIssuerType.NaturalPersonNIF:
                return $"{TrimOrEmpty(Name)} {TrimOrEmpty(Surname1)} {TrimOrEmpty(Surname2)}".Trim();

            default:
                return TrimOrEmpty(Name);
        }
    }

    private string TrimOrEmpty(string value)
    {
        return string.IsNullOrWhiteSpace(value) ? string.Empty : value.Trim();
    }

    public bool EsDocumentoResidenteFiscalEspanyol()
    {
        if (ResidenceCountry.NumericISO != Country_Set.ES.NumericISO)
            return false;

        return DocumentTypeID == IdDocumentTypeID.IDType02
            && !DocumentID.StartsWith("XX");
    }

    public Result Validate()
    {
        if (string.IsNullOrWhiteSpace(DocumentID)) return Resources.Error_NIF_Vacio.ToResult();

        if (ResidenceCountry.NumericISO == Country_Set.ES.NumericISO)
        {
            var nifR = NIF.Factory(DocumentID);
            if (nifR.HasErrors) return nifR;
            if (nifR.Value.NIF_Normalizado != DocumentID) return Resources.Error_NIF_NoNormalizado.ToResult();
        }

        if (string.IsNullOrWhiteSpace(Name)) return Resources.Error_Nombre_Vacio.ToResult();

        if (InvoiceIssuerType == InvoiceIssuerType.NaturalPersonNIF && string.IsNullOrWhiteSpace(Surname1))
            return Resources.Error_Apellido_Vacio.ToResult();

        return Result.OK_static;
    }
}
