/*
 * Wraps the event chain record for one installation and seller. The constructor copies the
 * previous event's type, date-time zone and hash from a ChainingTaxEventDTO into ChainingInfo.
 * SaveChanges writes those three values back into the same DTO and sends it through the
 * ChainingTaxEventInfoSET command, returning a Result instead of throwing.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes.SharedRenverelNet.DTO2s;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.TaxSystem;
using VellaLio.Taxes.SharedRenverelNet.DTOs;

namespace VellaLio.Taxes.Renverel_Net;

// Implementación de IChainingTaxEventInfoContext para la Cadena de eventos, obtiene datos del DTO
// y los guarda mediante el comando ChainingTaxEventInfoSET

public class ChainingTaxEventInfoContext : IChainingTaxEventInfoContext, IDisposable
{
    private readonly ChainingTaxEventDTO _ChainingTaxEventDTO;
    private ICmdTaxesNET _RenverelNet;
    
    public ChainingTaxEventInfoContext(ChainingTaxEventDTO chainingTaxEventDTO, ICmdTaxesNET iCmdTaxesNET)
    {
        _ChainingTaxEventDTO = chainingTaxEventDTO;
        _RenverelNet = iCmdTaxesNET;

        InstallationID = chainingTaxEventDTO.InstallationID;
        SellerNIF = chainingTaxEventDTO.SellerNIF;
        ChainingInfo = null;
        
        // Only an ID of exactly zero means no stored event; a negative ID still fills ChainingInfo
        // from the DTO.
        if(chainingTaxEventDTO.ID == 0)
        {
            return;
        }
        
        // Valor guardado en la última posición de la cadena
        ChainingInfo = new VellaLio.Taxes.Shared.ChainingTaxEventInfo()
        {
            PreviousEventType = chainingTaxEventDTO.PreviousEventType,
            PreviousEventDateTimeZone = chainingTaxEventDTO.PreviousEventDateTimeZone,
            PreviousEventHash = chainingTaxEventDTO.PreviousEventHash
        };
    }

    public string InstallationID { get; protected set; }
    
    public string SellerNIF { get; protected set; }
    
    public VellaLio.Taxes.Shared.ChainingTaxEventInfo  ChainingInfo { get; set; }
    
    public Result SaveChanges()
    {
        try
        {
            // A null ChainingInfo, as the constructor leaves it for ID zero, fails here until a
            // caller assigns one.
            if (ChainingInfo == null)
            {
                return Message.NewInternalError("Interno (NullRef) al guardar cadena de facturacion").ToResult();    
            }
            if (_ChainingTaxEventDTO == null)
            {
                return Message.NewInternalError("Interno (NullRef) al guardar cadena de facturacion").ToResult();    
            }

            // Only the three previous-event fields are overwritten; the DTO's other fields are
            // sent back unchanged.
            _ChainingTaxEventDTO.PreviousEventType = ChainingInfo.PreviousEventType;
            _ChainingTaxEventDTO.PreviousEventDateTimeZone = ChainingInfo.PreviousEventDateTimeZone;
            _ChainingTaxEventDTO.PreviousEventHash = ChainingInfo.PreviousEventHash;
            
            CmdSimple_OUT ret1 = _RenverelNet.ComandoChainingTaxEventInfoSET(_ChainingTaxEventDTO, -1);
            // Any ErrorDescripcion other than an empty string, null included, becomes user error
            // FA140.
            if (ret1.ErrorDescripcion != "")
            {
                return Message.NewUserError("FA140", ret1.ErrorDescripcion).ToResult();
            }

            return Result.OK_static; 
        }
        catch (Exception e)
        {
            // Exceptions thrown while saving are returned as an error Result.
            return Message.NewExceptionError("Error al guardar cadena de eventos de facturacion", e).ToResult();   
        }
    }
    
    // Protected implementation of Dispose pattern.
    protected virtual void Dispose(bool disposing)
    {
        // Dispose only sets the flag, so repeated calls return here.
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
