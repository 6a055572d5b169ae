using ES = VellaLio.Taxes.ES;
using VellaLio.Infrastructure;

namespace VellaLio.Taxes;


/// <summary>
/// Class containing legal information about the previous issued invoice.
/// </summary>
public class ChainingInfo
{
    /// <summary>
    /// The '<see cref="ES.FacturaResponse.SeriesNumber"/>' field of a successful ES.FacturaResponse
    /// </summary>
    public required string PreviousDocSeriesNumber;

    /// <summary>
    /// The '<see cref="ES.FacturaResponse.Series"/>' field of a successful ES.FacturaResponse
    /// </summary>
    public required string PreviousDocSeries;

    /// <summary>
    /// The '<see cref="ES.FacturaResponse.Number"/>' field of a successful ES.FacturaResponse
    /// </summary>
    public required int PreviousDocNumber;

    /// <summary>
    /// The '<see cref="ES.FacturaResponse.IssueDate"/>' field of a successful ES.FacturaResponse
    /// </summary>
    public required DateOnly PreviousDocIssueDate;

    /// <summary>
    /// The '<see cref="ES.FacturaResponse.DocumentHash"/>' field of a successful ES.FacturaResponse
    /// </summary>
    public required string PreviousDocHash;
}
