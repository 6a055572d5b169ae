/*
 * Translates tax registry and tax event registry records between the in-process
 * TaxRegistry/TaxEventRegistry types and the DTOs exchanged with the service, one record at a time
 * or as whole lists. The list methods call the single-record methods. Those in turn use the
 * helpers at the bottom to turn nullable fields into sentinel values on the way out and back on
 * the way in: a null string becomes empty, a null date becomes DateTime.MinValue, and a DateOnly
 * becomes a DateTime at midnight. ToSellerInfo separately builds a SellerInfo from a seller
 * configuration and an optional signing certificate.
 */
using System;
using System.Collections.Generic;
using VellaLio.Taxes;
using VellaLio.Taxes.SharedRenverelNet.DTO2s;
using VellaLio.Taxes.SharedRenverelNet.DTOs;
using System.Security.Cryptography.X509Certificates;

// Convierte entre TaxRegistry a TaxRegistryDTO que se envia a VellaLio
internal static class TaxRegistryMapper
{
    
    // Para enviar de vuelta al Servicio
    public static TaxRegistryDTO ToRegistryDto(TaxRegistry reg)
    {
        // The DTO carries no nulls for three fields. A null RequirementCode becomes an empty
        // string, and a missing CloudPresentationDate or PreviousDocIssueDate becomes
        // DateTime.MinValue. A present PreviousDocIssueDate becomes that day at 00:00. All other
        // fields are copied as they are, and the argument must be non-null because every field is
        // read from it.
        TaxRegistryDTO ro = new TaxRegistryDTO()
        {
            ID = reg.ID,
            Pending = reg.Pending,
            SellerNIF = reg.SellerNIF,
            OwnerID = reg.OwnerID,
            InstallationID = reg.InstallationID,
            FiscalControlVersionID = reg.FiscalControlVersionID,
            TestMode = reg.TestMode,
            TaxSendingMode = reg.TaxSendingMode,
            RequirementCode = EmptyIfNull(reg.RequirementCode),
            IsCanceled = reg.IsCanceled,
            DelayedSend = reg.DelayedSend,
            ExternalSync = reg.ExternalSync,
            InvoiceSeriesNumber = reg.InvoiceSeriesNumber,
            InvoiceSeries = reg.InvoiceSeries,
            InvoiceNumber = reg.InvoiceNumber,
            GenerationDateTime = reg.GenerationDateTime,
            GenerationOffsetHours = reg.GenerationOffsetHours,
            XmlZipRegistry = reg.XmlZipRegistry,
            Hash = reg.Hash,
            QR = reg.QR,
            DocumentIdentifier = reg.DocumentIdentifier,
            DocumentIdentifierSub1 = reg.DocumentIdentifierSub1,
            DocumentIdentifierSub2 = reg.DocumentIdentifierSub2,
            CloudStatus = reg.CloudStatus,
            CloudPresentationDate = ToDateTimeOrMin(reg.CloudPresentationDate),
            CloudTrackingCode = reg.CloudTrackingCode,
            CloudErrorCode = reg.CloudErrorCode,
            CloudErrorMessage = reg.CloudErrorMessage,
            CloudDuplicateId = reg.CloudDuplicateId,
            PreviousDocSeriesNumber = reg.PreviousDocSeriesNumber,
            PreviousDocSeries = reg.PreviousDocSeries,
            PreviousDocNumber = reg.PreviousDocNumber,
            PreviousDocIssueDate = NullableDateOnlyToDateTime(reg.PreviousDocIssueDate),
            PreviousDocHash = reg.PreviousDocHash,
            Corrections = reg.Corrections,
            Extension = reg.Extension,
            FCR = reg.FCR,
            Importe = reg.Importe,
            Cuota = reg.Cuota
        };
        return ro;
    }
    
    
    // Para recibir del Servicio
    public static TaxRegistry ToRegistry(TaxRegistryDTO dto)
    {
        // Reverses the sentinels of ToRegistryDto: an empty RequirementCode and DateTime.MinValue
        // dates come back as null, and PreviousDocIssueDate loses any time part. A registry whose
        // RequirementCode was an empty string therefore returns with null. XmlRegistry is left
        // null, so after mapping only XmlZipRegistry holds the XML content.
        TaxRegistry reg = new TaxRegistry()
        {
            ID = dto.ID,
            Pending = dto.Pending,
            SellerNIF = dto.SellerNIF,
            OwnerID = dto.OwnerID,
            InstallationID = dto.InstallationID,
            FiscalControlVersionID = dto.FiscalControlVersionID,
            TestMode = dto.TestMode,
            TaxSendingMode = dto.TaxSendingMode,
            RequirementCode = NullIfEmpty(dto.RequirementCode),
            IsCanceled = dto.IsCanceled,
            DelayedSend = dto.DelayedSend,
            ExternalSync = dto.ExternalSync,
            InvoiceSeriesNumber = dto.InvoiceSeriesNumber,
            InvoiceSeries = dto.InvoiceSeries,
            InvoiceNumber = dto.InvoiceNumber,
            GenerationDateTime = dto.GenerationDateTime,
            GenerationOffsetHours = dto.GenerationOffsetHours,
            XmlZipRegistry = dto.XmlZipRegistry,
            Hash = dto.Hash,
            QR = dto.QR,
            DocumentIdentifier = dto.DocumentIdentifier,
            DocumentIdentifierSub1 = dto.DocumentIdentifierSub1,
            DocumentIdentifierSub2 = dto.DocumentIdentifierSub2,
            CloudStatus = dto.CloudStatus,
            CloudPresentationDate = ToNullableDateTime(dto.CloudPresentationDate),
            CloudTrackingCode = dto.CloudTrackingCode,
            CloudErrorCode = dto.CloudErrorCode,
            CloudErrorMessage = dto.CloudErrorMessage,
            CloudDuplicateId = dto.CloudDuplicateId,
            PreviousDocSeriesNumber = dto.PreviousDocSeriesNumber,
            PreviousDocSeries = dto.PreviousDocSeries,
            PreviousDocNumber = dto.PreviousDocNumber,
            PreviousDocIssueDate = ToNullableDateOnly(dto.PreviousDocIssueDate),
            PreviousDocHash = dto.PreviousDocHash,
            Corrections = dto.Corrections,
            Extension = dto.Extension,
            FCR = dto.FCR,
            Importe = dto.Importe,
            Cuota = dto.Cuota,
            XmlRegistry = null
        };
        return reg;
    }
    
    // Para enviar de vuelta al Servicio
    public static List<TaxRegistryDTO> ToRegistryDtoList(List<TaxRegistry> reg)
    {
        List<TaxRegistryDTO> ro = new List<TaxRegistryDTO>();
        // A null input list yields an empty list rather than null. Order is kept, and each element
        // must be non-null because ToRegistryDto reads its fields.
        reg?.ForEach(reg1 => ro.Add(ToRegistryDto(reg1)));
        return ro;
    }
    
    /// <summary>
    /// Works the other way from ToRegistryDtoList: a null input gives an empty list, and each DTO
    /// goes through ToRegistry and its sentinel-to-null conversions.
    /// </summary>
    public static List<TaxRegistry> ToRegistryList(List<TaxRegistryDTO> dto)
    {
        List<TaxRegistry> reg = new List<TaxRegistry>();
        dto?.ForEach(dto1 => reg.Add(ToRegistry(dto1)));
        return reg;
    }
    
    // Para enviar de vuelta al Servicio
    public static TaxEventRegistryDTO ToEventRegistryDto(TaxEventRegistry reg)
    {
        // Event records need no conversion, so every mapped field, DateTimeZone included, is
        // copied as it is.
        TaxEventRegistryDTO ro = new TaxEventRegistryDTO()
        {
            ID = reg.ID,
            SellerNIF = reg.SellerNIF,
            OwnerID = reg.OwnerID,
            InstallationID = reg.InstallationID,
            TestMode = reg.TestMode,
            
            EventType = reg.EventType,
            DateTimeZone = reg.DateTimeZone,
            XmlZipRegistry = reg.XmlZipRegistry,
            Hash = reg.Hash
        };
        return ro;
    }
    
    
    // Para recibir del Servicio
    public static TaxEventRegistry ToEventRegistry(TaxEventRegistryDTO dto)
    {
        // Mirrors ToEventRegistryDto field by field and sets XmlRegistry to null, so only
        // XmlZipRegistry carries the XML after mapping.
        TaxEventRegistry reg = new TaxEventRegistry()
        {
            ID = dto.ID,
            SellerNIF = dto.SellerNIF,
            OwnerID = dto.OwnerID,
            InstallationID = dto.InstallationID,
            TestMode = dto.TestMode,
        
            EventType = dto.EventType,
            DateTimeZone = dto.DateTimeZone,
            XmlZipRegistry = dto.XmlZipRegistry,
            Hash = dto.Hash,
            XmlRegistry = null
        };
        return reg;
    }
    
    // Para enviar de vuelta al Servicio
    public static List<TaxEventRegistryDTO> ToEventRegistryDtoList(List<TaxEventRegistry> reg)
    {
        List<TaxEventRegistryDTO> ro = new List<TaxEventRegistryDTO>();
        // A null input gives an empty list, and order is kept.
        reg?.ForEach(reg1 => ro.Add(ToEventRegistryDto(reg1)));
        return ro;
    }
    
    /// <summary>
    /// A null input gives an empty list, and each DTO goes through ToEventRegistry.
    /// </summary>
    public static List<TaxEventRegistry> ToEventRegistryList(List<TaxEventRegistryDTO> dto)
    {
        List<TaxEventRegistry> reg = new List<TaxEventRegistry>();
        dto?.ForEach(dto1 => reg.Add(ToEventRegistry(dto1)));
        return reg;
    }
    
    /// <summary>
    /// Only null is replaced; an existing string is returned unchanged. Paired with NullIfEmpty,
    /// this lets a null RequirementCode survive a round trip through the DTO.
    /// </summary>
    public static string EmptyIfNull (string RequirementCode)
    {
        if (RequirementCode == null)
        {
            return String.Empty;
        }
        return RequirementCode;
    }
    
   
    /// <summary>
    /// Treats both null and empty as absent. A whitespace-only value such as " " is kept as it is.
    /// </summary>
    public static string NullIfEmpty (string RequirementCode)
    {
        if (String.IsNullOrEmpty(RequirementCode))
        {
            return null;
        }
        return RequirementCode;
    }
    
    /// <summary>
    /// Encodes a missing date as DateTime.MinValue, the sentinel that ToNullableDateTime turns back
    /// into null.
    /// </summary>
    public static DateTime ToDateTimeOrMin (DateTime? NullableValue)
    {
        if(NullableValue == null)
        {
            return DateTime.MinValue;
        }
        return NullableValue.Value;
    }
    
    /// <summary>
    /// Only the exact value DateTime.MinValue counts as missing; one tick later is already wrapped
    /// as a real value. A genuine DateTime.MinValue cannot be told apart from a missing date.
    /// </summary>
    public static DateTime? ToNullableDateTime (DateTime NotNullableValue)
    {
        if (NotNullableValue == DateTime.MinValue)
        {
            return null;
        }
        return new DateTime?(NotNullableValue);
    }
    
    /// <summary>
    /// Uses TimeOnly.MinValue, so the result is the same calendar day at 00:00:00.
    /// </summary>
    public static DateTime DateOnlyToDateTime (DateOnly value)
    {
        return value.ToDateTime(TimeOnly.MinValue);
    }
    
    /// <summary>
    /// A missing date becomes DateTime.MinValue and a present one becomes midnight of that day, so
    /// ToNullableDateOnly later gives back the same day.
    /// </summary>
    public static DateTime NullableDateOnlyToDateTime (DateOnly? NullableValue)
    {
        if(NullableValue == null)
        {
            return DateTime.MinValue;
        }
        return DateOnlyToDateTime(NullableValue.Value);
    }
    
    /// <summary>
    /// The inverse of NullableDateOnlyToDateTime: DateTime.MinValue gives null, and otherwise the
    /// time is dropped, so 15:30 on some day becomes just that day.
    /// </summary>
    public static DateOnly? ToNullableDateOnly (DateTime NotNullableValue)
    {
        if (NotNullableValue == DateTime.MinValue)
        {
            return null;
        }
        return new DateOnly?(DateOnly.FromDateTime(NotNullableValue));
    }
    
    /// <summary>
    /// Maps a three-state flag to an int: null gives -1, true gives 1 and false gives 0.
    /// </summary>
    public static int NullableBoolToInt (bool? NullableBooleanValue)
    {
        // Asignar valores NUllable a DTO
        if (NullableBooleanValue == null)
        {
            return -1;
        }
        else if (NullableBooleanValue == true)
        {
            return 1;
        }
        return 0;
    }

    /// <summary>
    /// TaxControlStartDate is cut to a DateOnly, which drops its time part. The certificate may be
    /// null and is stored as given, and TransitionDate is copied without conversion.
    /// </summary>
    public static VellaLio.Taxes.SellerInfo ToSellerInfo(SellerConfig sellerConfig, X509Certificate2? signingCertificate)
    {
        return new VellaLio.Taxes.SellerInfo()
        {
            TaxRegionID = sellerConfig.TaxRegionID,
            SellerNIF = sellerConfig.SellerNIF,
            Name = sellerConfig.Name,
            Surname1 = sellerConfig.Surname1,
            Surname2 = sellerConfig.Surname2,
            Type = sellerConfig.Type,
            RegimenIvaID = sellerConfig.RegimenIvaID,
            TaxControlEnabled = sellerConfig.TaxControlEnabled,
            TaxControlTestMode = sellerConfig.TaxControlTestMode,
            TaxControlStartDate = DateOnly.FromDateTime(sellerConfig.TaxControlStartDate),
            TaxSendingMode = sellerConfig.TaxSendingMode,            
            SigningCertificate = signingCertificate,           
            DeviceSerialNumber = "",
            TransitionActive = sellerConfig.TransitionActive,
            TransitionTo = sellerConfig.TransitionTo,
            TransitionDate = sellerConfig.TransitionDate
        };
    }

}
