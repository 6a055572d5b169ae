namespace VellaLio.Taxes;

public class PreviousDocInfo
{
    public required InvoiceNumber InvoiceNumber;

    /// <summary>
    /// Tal como está en la factura original
    /// </summary>
    public required DateOnly IssueDate;

    /// <summary>
    /// NIF original del emisor sin indicador ni separadores
    /// </summary>
    public required string IssuerID;


    public required string Hash;
}
