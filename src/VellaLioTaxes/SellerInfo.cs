using VellaLio.Infrastructure;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.X509Certificate;
using System.Security.Cryptography.X509Certificates;
using System.Text.RegularExpressions;
using System.Xml.Serialization;

namespace VellaLio.Taxes;

public class SellerInfo
{
    /// <summary>
    /// This will determine many aspects of the behaviour in fiscal invoices emissions.
    /// </summary>
    public required TaxRegionID TaxRegionID;

    /// <summary>
    /// NIF of the Seller.
    /// </summary>
    public required string SellerNIF;

    /// <summary>
    /// Seller Name. In case of <see cref="InvoiceIssuerType.FISICA"/> is the first name.
    /// </summary>
    public required string Name;

    /// <summary>
    /// Seller first surname. Only used in case of <see cref="InvoiceIssuerType.FISICA"/>.
    /// </summary>
    public string? Surname1;

    /// <summary>
    /// Seller second surname. Only used in case of <see cref="InvoiceIssuerType.FISICA"/>.
    /// </summary>
    public string? Surname2;

    /// <summary>
    /// Seller type. Important to detect if it is a company or a person.
    /// </summary>
    public required InvoiceIssuerType Type;

    /// <summary>
    /// Seller VAT regime
    /// </summary>
    public required RegimenIvaID RegimenIvaID;

    /// <summary>
    /// Indicates whether the fiscal control is enabled or not.
    /// Used to indicate that from certain date we start sending the fiscal control information.
    /// </summary>
    public required bool TaxControlEnabled;

    /// <summary>
    /// Enables using the test mode for sending the fiscal control information.
    /// </summary>
    public required bool TaxControlTestMode;

    /// <summary>
    /// Start date of the fiscal control. From this date, the fiscal control information is sent
    /// to the agency. It is also used to determine which fiscal control version to use.
    /// </summary>
    public required DateOnly TaxControlStartDate;

    /// <summary>
    /// How fiscal control information is sent to the agency.
    /// </summary>
    public required TaxSendingMode TaxSendingMode;

    /// <summary>
    /// Certificate, taken from the computer. 
    /// Used exclusively for <see cref="TaxSendingMode.TicketBAI"/>
    /// </summary>
    public X509Certificate2? SigningCertificate;

    /// <summary>
    /// Serial number composed with manufacturer serial number and a number.
    /// Used exclusively for <see cref="TaxSendingMode.TicketBAI"/>, 
    /// When a DEV certificate is selected.
    /// </summary>
    public string? DeviceSerialNumber;

    /// <summary>
    /// TicketBAI FacturaEmitida/DatosFactura/Epigrafe, default ID
    /// Used exclusively for <see cref="TaxSendingMode.TicketBAI"/>
    /// </summary>
    public string? ES_BI_EpigrafePorDefecto;

    public bool ES_BI_CriterioCobrosYPagos = true;

    public bool ES_BI_IngresoAComputarIRPFDiferenteBaseImpoIVA = false;

    /// <summary>
    /// TicketBAI FacturaEmitida/DatosFactura/ListaEpigrafes element.
    /// Used exclusively for <see cref="TaxSendingMode.TicketBAI"/>
    /// When SUM of ImporteTotalFactura has been taken back to 0.
    /// </summary>
    public List<DepartamentoEpigrafe>? ListaDepartamentoEpigrafe;

    /// <summary>
    /// Flag that indicates the seller is currently transitioning to a different sending mode.
    /// </summary>
    public bool TransitionActive;

    /// <summary>
    /// Sending mode that the seller is transitioning to.
    /// </summary>
    public TaxSendingMode TransitionTo;

    /// <summary>
    /// Date when the transition started.
    /// </summary>
    public DateTime TransitionDate;

    public void StarUsing(DateTime initDate)
    {
        if ((TransitionActive == true))
        {
            if (initDate >= TransitionDate)
            {
                TransitionActive = false;
                this.TaxSendingMode = TransitionTo;
            }
        }
    }

    public bool NeedsTransitionReset(DateTime initDate)
    {
        if ((TransitionActive == true))
        {
            if (initDate >= TransitionDate)
            {
                return true;
            }
        }

        return false;
    }

    public CloudStatus InitialCloudStatus()
    {
        if (TaxSendingMode == TaxSendingMode.VeriFactu_NoVerifactu)
        {
            // With any of these types the invoice generated will be considered as sent
            // without making any emission to the agency
            return CloudStatus.Sent;
        }

        return CloudStatus.Unsent;
    }

    public bool InitialPending()
    {
        if (TaxSendingMode == TaxSendingMode.VeriFactu_NoVerifactu)
        {
            // With any of these types the invoice generated will be considered as sent
            // without making any emission to the agency
            return false;
        }

        return true;
    }

    public string GetFullName()
    {
        string Acc(string? name) =>
            (String.IsNullOrWhiteSpace(name) ? String.Empty : name.Trim());

        return Type switch
        {
            InvoiceIssuerType.FISICA => Regex.Replace($"{Acc(Surname1)} {Acc(Surname2)} {Acc(Name)}".Trim(), "SPACES_PATTERN", " "),
            _ => Acc(Name)
        };
    }

    public bool TaxControlEnabledOnDate(DateOnly dateOnly)
    {
        if (!TaxControlEnabled)
        {
            return false;
        }

        if (dateOnly < TaxControlStartDate)
        {
            return false;
        }

        // We are enabled from the date
        return true;
    }

    public bool TaxControlEnabledOnDate(DateTime dateTime)
    {
        return TaxControlEnabledOnDate(DateOnly.FromDateTime(dateTime));
    }

    public bool HasTaxEventRegistryManagement()
    {
        return TaxSendingMode == TaxSendingMode.VeriFactu_NoVerifactu;
    }

    public FiscalControlVersionID FiscalControlVersionID(DateTime dateTime)
    {
        var taxControlEnabled = TaxControlEnabledOnDate(DateOnly.FromDateTime(dateTime));

        return TaxRegionID.GetFiscalControlVersionID(taxControlEnabled);
    }

    public Result<SellerInfoOnDate> ValidateAndGetInfoOnDate(DateTime dateTime)
    {
        // Global validations, no dependent by anything
        var r = Validate_Basic();

        if (r.HasErrors)
        {
            return r.ToNoValueResult<SellerInfoOnDate>();
        }

        // We determine which fiscal control version should be used
        var fiscalControlVersionID = FiscalControlVersionID(dateTime);

        // We use the internal structure
        FiscalControlVersion fiscalControlVersion = fiscalControlVersionID.FiscalControlVersion();

        if (fiscalControlVersion.ValidTaxSendingModes.Count > 0
            && !fiscalControlVersion.ValidTaxSendingModes.Contains(TaxSendingMode))
        {
            return Resources.Error_ModoEnvioIncorrecto.ToResult<SellerInfoOnDate>();
        }

        CertificateInfo? certificateInfo = null;

        var res_CertificateInfo = ValidateAndGetCertificateInfo(dateTime, fiscalControlVersion.ValidCertificateTypes);

        if (res_CertificateInfo.IsOK)
        {
            certificateInfo = res_CertificateInfo.Value;
        }

        if (fiscalControlVersion.ValidCertificateTypes.Count > 0
            && res_CertificateInfo.HasErrors)
        {
            return res_CertificateInfo.ToNoValueResult<SellerInfoOnDate>();
        }

        // Now we check the fiscal control version specific conditions
        if (fiscalControlVersion.SellerInfoValidator != null)
        {
            var sellerValidation = fiscalControlVersion.SellerInfoValidator(this);

            if (sellerValidation.HasErrors)
            {
                return sellerValidation.ToNoValueResult<SellerInfoOnDate>();
            }
        }

        return new ResultBuilder<SellerInfoOnDate>(new SellerInfoOnDate
        {
            FiscalControlVersionID = fiscalControlVersionID,
            CertificateInfo = certificateInfo!,
        });
    }

    public SellerInfo Clone()
    {
        return new SellerInfo
        {
            TaxRegionID = this.TaxRegionID,

            SellerNIF = this.SellerNIF,
            Name = this.Name,
            Surname1 = this.Surname1,
            Surname2 = this.Surname2,

            Type = this.Type,

            RegimenIvaID = this.RegimenIvaID,

            TaxControlEnabled = this.TaxControlEnabled,
            TaxControlTestMode = this.TaxControlTestMode,
            TaxControlStartDate = this.TaxControlStartDate,
            TaxSendingMode = this.TaxSendingMode,

            SigningCertificate = this.SigningCertificate,

            DeviceSerialNumber = this.DeviceSerialNumber,

            ES_BI_EpigrafePorDefecto = this.ES_BI_EpigrafePorDefecto,
            ES_BI_CriterioCobrosYPagos = this.ES_BI_CriterioCobrosYPagos,
            ES_BI_IngresoAComputarIRPFDiferenteBaseImpoIVA = this.ES_BI_IngresoAComputarIRPFDiferenteBaseImpoIVA,

            ListaDepartamentoEpigrafe = this.ListaDepartamentoEpigrafe,

            TransitionActive = this.TransitionActive,
            TransitionTo = this.TransitionTo,
            TransitionDate = this.TransitionDate,
        };
    }

    /// <summary>
    /// Validations independent of any version (validation contract)
    /// </summary>
    protected Result Validate_Basic()
    {
        if (String.IsNullOrWhiteSpace(SellerNIF))
        {
            return Resources.Error_NIF_Vacio.ToResult();
        }

        if (TaxRegionID.GetCountry().NumericISO == Country_Set.ES.NumericISO)
        {
            var Resultado = NIF.Factory(SellerNIF);

            if (Resultado.HasErrors)
            {
                return Resultado;
            }

            if (Resultado.Value.NIF_Normalizado != SellerNIF)
            {
                return Resources.Error_NIF_NoNormalizado.ToResult();
            }
        }

        if (String.IsNullOrWhiteSpace(Name))
        {
            return Resources.Error_Nombre_Vacio.ToResult();
        }

        if (Type == InvoiceIssuerType.FISICA)
        {
            if (String.IsNullOrWhiteSpace(Surname1))
            {
                return Resources.Error_Apellido_Vacio.ToResult();
            }
        }

        return Result.OK_static;
    }


    protected Result<CertificateInfo> ValidateAndGetCertificateInfo(
        DateTime dateTime,
        List<CertificateType> ValidCertificateTypes)
    {
        if (this.SigningCertificate is null)
        {
            return Resources.Error_SellerSinCertificado(SellerNIF).ToResult<CertificateInfo>();
        }

        // Processing the certificate

        var res_CertificateInfo = X509Certificate2Extensions.GetTaxInfo(this.SigningCertificate, dateTime);

        if (res_CertificateInfo.HasErrors)
        {
            return res_CertificateInfo;
        }

        var certificateInfo = res_CertificateInfo.Value;

        var effectiveFiscalControlDate = DateOnly.FromDateTime(dateTime);

        // Certificate type validation (only from the fiscal control start date)
        if (effectiveFiscalControlDate >= TaxControlStartDate)
        {
            if (ValidCertificateTypes.Contains(certificateInfo.TaxType) == false)
            {
                return Resources.Error_TipoCertifIncorrecto.ToResult<CertificateInfo>();
            }
        }

        if (certificateInfo.TaxType == CertificateType.DEV_MasterResponsable)
        {
            if (certificateInfo.DeviceID != this.DeviceSerialNumber)
            {
                return Resources.Error_SellerDEVCertificado.ToResult<CertificateInfo>();
            }
        }
        else
        {
            if (certificateInfo.TaxID != this.SellerNIF)
            {
                return Resources.Error_SellerNIFCertificado.ToResult<CertificateInfo>();
            }
        }

        return res_CertificateInfo;
    }
}

public class SellerInfoOnDate
{
    /// <summary>
    /// Fiscal control version ID to use for sending the invoice.
    /// </summary>
    public required FiscalControlVersionID FiscalControlVersionID;
    /// <summary>
    /// Certificate information obtained from the certificate.
    /// </summary>
    public required CertificateInfo CertificateInfo;
}
