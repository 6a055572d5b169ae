using VellaLio.Infrastructure;

namespace VellaLio.Taxes;

/// <summary>
/// Información sobre una factura/solicitud
/// </summary>
public class InvoicingInfo
{
    /// <summary>
    ///  NIF del Emisor de la factura
    /// </summary>
    public required string SellerNIF;

    /// <summary>
    /// Información sobre el comprador
    /// </summary>
    public required BuyerInfo BuyerInfo;

    /// <summary>
    /// Identificador de la operación
    /// </summary>
    public required FiscalDocumentTypeID FiscalDocumentTypeID;

    /// <summary>
    /// Serie de la factura
    /// </summary>
    public required string InvoiceSeries;

    /// <summary>
    /// Número de factura
    /// </summary>
    public required int InvoiceNumber;

    public InvoiceNumber? InvoiceNumberSeries;

    /// <summary>
    /// Fecha de creación
    /// </summary>
    public required DateTimeOffset CreationDateTime;

    /// <summary>
    /// Fecha de creación
    /// </summary>
    public DateOnly CreationDate =>
        DateOnly.FromDateTime(CreationDateTime.DateTime);

    /// <summary>
    /// Hora de creación
    /// </summary>
    public TimeOnly CreationTime =>
        TimeOnly.FromDateTime(CreationDateTime.DateTime);

    /// <summary>
    /// Fecha/hora de la operación
    /// </summary>
    public required DateTimeOffset OperationDateTime;

    /// <summary>
    /// Descripción de la operación
    /// </summary>
    public required string OperationDescription;

    /// <summary>
    /// Datos de encadenamiento de la factura
    /// </summary>
    public required ChainingInfo ChainingInfo;

    /// <summary>
    /// Facturas rectificadas
    /// </summary>
    public required List<DocumentReference> RectifiedInvoices;

    /// <summary>
    /// Facturas sustituidas
    /// </summary>
    public required List<DocumentReference> SubstitutedInvoices;
}
