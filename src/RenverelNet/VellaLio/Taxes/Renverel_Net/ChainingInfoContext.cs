/*
 * Wraps the invoice chaining record for one installation and seller. The constructor copies the
 * last chained document from a ChainingDTO into ChainingInfo, and callers then update
 * ChainingInfo. SaveChanges writes it back into the same DTO and sends that DTO through the
 * ChainingInfoSET command. When the DTO has no positive ID, ChainingInfo stays null and
 * SaveChanges returns an internal error until a caller assigns one.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes.SharedRenverelNet.DTO2s;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.TaxSystem;
using VellaLio.Taxes.SharedRenverelNet.DTOs;

namespace VellaLio.Taxes.Renverel_Net;

// Implementación de IChainingInfoContext para la Cadena de FA, obtiene datos del DTO
// y los guarda mediante el comando ChainingInfoSET

public class ChainingInfoContext : IChainingInfoContext, IDisposable
{
    /// <summary>
    /// Kept so that SaveChanges updates and resends the same DTO object it was given; fields other
    /// than the previous-document ones go back unchanged.
    /// </summary>
    private readonly ChainingDTO _ChainingDTO = null;
    private ICmdTaxesNET _RenverelNet;
    
    public ChainingInfoContext(ChainingDTO chainingDTO, ICmdTaxesNET iCmdTaxesNET)
    {
        _ChainingDTO = chainingDTO;
        _RenverelNet = iCmdTaxesNET;

        InstallationID = chainingDTO.InstallationID;
        SellerNIF = chainingDTO.SellerNIF;
        ChainingInfo = null;
        
        // An ID of zero or less means no chain position is stored yet, so there is no previous
        // document to expose.
        if(chainingDTO.ID <= 0) 
        {
            return;
        }
        
        ChainingInfo = new ChainingInfo()
        {
            PreviousDocSeriesNumber = chainingDTO.PreviousDocSeriesNumber,
            PreviousDocSeries = chainingDTO.PreviousDocSeries,
            PreviousDocNumber = chainingDTO.PreviousDocNumber,
            PreviousDocIssueDate = DateOnly.FromDateTime(chainingDTO.PreviousDocIssueDate),
            PreviousDocHash = chainingDTO.PreviousDocHash
        };
    }

    public string InstallationID { get; protected set; }
    
    public string SellerNIF { get; protected set; }
    
    public ChainingInfo ChainingInfo { get; set; }
    
    public Result SaveChanges()
    {
        try
        {
            if (ChainingInfo == null)
            {
                return Message.NewInternalError("Interno (NullRef) al guardar cadena de facturacion").ToResult();    
            }
            if (_ChainingDTO == null)
            {
                return Message.NewInternalError("Interno (NullRef) al guardar cadena de facturacion").ToResult();    
            }

            _ChainingDTO.PreviousDocSeriesNumber = ChainingInfo.PreviousDocSeriesNumber;
            _ChainingDTO.PreviousDocSeries = ChainingInfo.PreviousDocSeries;
            _ChainingDTO.PreviousDocNumber = ChainingInfo.PreviousDocNumber;
            // The issue date goes back as midnight of that day through DateOnlyToDateTime.
            _ChainingDTO.PreviousDocIssueDate = TaxRegistryMapper.DateOnlyToDateTime(ChainingInfo.PreviousDocIssueDate);
            _ChainingDTO.PreviousDocHash = ChainingInfo.PreviousDocHash;
            
            CmdSimple_OUT ret1 = _RenverelNet.ComandoChainingInfoSET(_ChainingDTO, -1);
            // Any ErrorDescripcion other than an empty string, null included, is reported as user
            // error FA110.
            if (ret1.ErrorDescripcion != "")
            {
                return Message.NewUserError("FA110", ret1.ErrorDescripcion).ToResult();
            }

            return Result.OK_static; 
        }
        catch (Exception e)
        {
            // Exceptions, including those from the command call, are returned as an error Result
            // rather than thrown.
            return Message.NewExceptionError("Error al guardar cadena de facturacion", e).ToResult();   
        }
    }
    
    // Protected implementation of Dispose pattern.
    protected virtual void Dispose(bool disposing)
    {
        // Dispose only records that it has run; later calls return here without doing anything.
        if (_disposed)
        {
            return;
        }
        _disposed = true;
    }
    
    private bool _disposed;
    public void Dispose()
    {
        Dispose(disposing: true);
        GC.SuppressFinalize(this);
    }
    
}
