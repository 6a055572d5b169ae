/*
 * Holds a tax identification value with its residence country and document type, stored as a
 * complex type.
 */
using System.ComponentModel.DataAnnotations.Schema;

namespace VellaLio.Taxes;

[ComplexType]
public class TaxIdentificationNumber
{
    public required string Value;
    public required int ResidenceCountryID;
    public required IdDocumentTypeID IdDocumentTypeID;
}
