using VellaLio.Infrastructure;
using System;
using System.Collections.Generic;
using System.Formats.Asn1;
using System.Linq;
using System.Security.Cryptography.X509Certificates;

/// <summary>
/// Operaciones relativas a los certificados.
/// </summary>
namespace VellaLio.Taxes.X509Certificate;

/// <summary>
/// Util para convertir un CertificateType a diccionario.
/// </summary>
public static class CertificateTypeExtensions
{
    /// <summary>
    /// Convirde certificateType a una descripción no traducible.
    /// </summary>
    /// <param name="tipo">Certificate Type.</param>
    /// <returns>Descripción.</returns>
    public static string Description(this CertificateType tipo) => Dictionary[tipo];

    /// <summary>
    /// Asignación de TAX a descripccion.
    /// </summary>
    public static Dictionary<CertificateType, string> Dictionary = new()
    {
        { CertificateType.Device, "Dispositivo" },
        { CertificateType.RepresentationOfLegalEntity, "Apoderado" },
        { CertificateType.CompanySeal, "Sello" },
        { CertificateType.Person, "Persona" },
        { CertificateType.SelfEmployed, "Autónomo" }
    };
}

/// <summary>
/// Información sobre un certificado EFT.
/// </summary>
public class CertificateInfo
{
    /// <summary>
    /// Certificado
    /// </summary>
    public required X509Certificate2 Certificate;
    /// <summary>
    /// Serial number certificado.
    /// </summary>
    public required string SerialNumber;
    /// <summary>
    /// Tipo de certificado.
    /// </summary>
    public required CertificateType TaxType;
    /// <summary>
    /// Descripción no traducible del tipo de eft
    /// </summary>
    public required string TypeDescription;
    /// <summary>
    /// Para entidades CIF
    /// </summary>
    public required string TaxID;
    /// <summary>
    /// Para dispositivos su CIF SERIÉ NIF
    /// </summary>
    public required string DeviceID;
    /// <summary>
    /// Descripción del documento.
    /// </summary>
    public required string Description;
    /// <summary>
    /// Fecha de expiración
    /// </summary>
    public required DateTime ExpirationDate;
}

/// <summary>
/// Extensiones que permiten extraer información del documento electrónico.
/// Ver: http://oid.es/oids-a-utilizar-en-certificados
/// </summary>
public static class X509Certificate2Extensions
{
    /// <summary>
    /// Error no existe certificado.
    /// </summary>
    public static Message ErrorNoPrivateKey => Message.NewUserError("El certificado", "No contiene una clave privada.");

    /// <summary>
    /// Error no before.
    /// </summary>
    public static Message ErrorNotBefore => Message.NewUserError("El tiempo actual es previo", "El certificado X509 aún no es válido.");

    /// <summary>
    /// Error not after.
    /// </summary>
    public static Message ErrorNotAfter => Message.NewUserError("El certificado expiró", "El certificado X509 ya no es válido.");

    /// <summary>
    /// Error Chain Status
    /// </summary>
    /// <param name="msg">Mensaje del error.</param>
    /// <returns></returns>
    public static Message ErrorChainStatus(string msg) => Message.NewUserError("Certificate Chain Status", msg);

    /// <summary>
    /// Excepción del chain status.
    /// </summary>
    /// <param name="ex">Excepción.</param>
    /// <returns>Mensaje.</returns>
    public static Message ExceptionChainStatus(Exception ex) => Message.NewExceptionError("Exception in Certificate Chain Status", ex);


    /// <summary>
    /// Error no tax info.
    /// </summary>
    public static Message ErrorNoTaxInfo => Message.NewUserError("El certificado no contiene ninguna información", "El certificado no es un certificado de un EFT.");

    /// <summary>
    /// Error no existe certificado.
    /// </summary>
    public static Message ErrorNoThatType => Message.NewInternalError("El certificado no es de ese tipo");

    /// <summary>
    /// TaxInfo
    /// </summary>
    /// <param name="certificate">Certificado.</param>
    /// <param name="now">Fecha de hoy.</param>
    /// <returns></returns>
    public static Result<CertificateInfo> GetTaxInfo(this X509Certificate2 certificate, DateTime now)
    {
        // Classification and field extraction come first. If no type is detected, the builder
        // already holds ErrorNoTaxInfo and is returned without running the signing checks.
        var result = certificate.GetTaxCertInfoRaw();
        if (result.HasErrors)
        {
            return result;
        }

        // Validity problems do not discard the extracted info. Their messages are added to the
        // same builder, so a caller can still show an expired certificate's data together with the
        // reason it cannot sign.
        var validation = certificate.IsValidForTaxSigning(now);
        if (validation.HasErrors)
        {
            result.Add(validation.Messages.ToArray());
        }

        return result;
    }

    /// <summary>
    /// Valida si un certificado puede firmar documentos.
    /// </summary>
    /// <param name="certificate">Certificado.</param>
    /// <param name="now">Fecha actual.</param>
    /// <returns>Resultado.</returns>
    public static Result IsValidForTaxSigning(this X509Certificate2 certificate, DateTime now)
    {
        // Checks run in a fixed order and stop at the first failure, so a certificate with no
        // private key that is also expired reports only ErrorNoPrivateKey.
        if (!certificate.HasPrivateKey)
        {
            return new ResultBuilder().Add(ErrorNoPrivateKey);
        }

        // Both bounds are inclusive, so a now equal to NotBefore or NotAfter passes. .NET reports
        // NotBefore and NotAfter in local time, so now is expected in local time as well.
        if (now < certificate.NotBefore)
        {
            return new ResultBuilder().Add(ErrorNotBefore);
        }

        if (now > certificate.NotAfter)
        {
            return new ResultBuilder().Add(ErrorNotAfter);
        }

        return Result.OK_static;
    }

    /// <summary>
    /// Mensaje de certificado proximo a expirar.
    /// </summary>
    /// <param name="certificate">Certificado.</param>
    /// <param name="now">Fecha actual.</param>
    /// <returns>Mensaje.</returns>
    public static string NearExpirationMessage(this X509Certificate2 certificate, DateTime now)
    {
        // Example: a NotAfter 10 days after now gives TotalDays 10, below 15, so the message is
        // returned, while 20 days gives an empty string. An already expired certificate has a
        // negative span and also gets the message.
        TimeSpan timeRemaining = certificate.NotAfter - now;
        if (timeRemaining.TotalDays < 15)
        {
            return "Revocación próxima: " + certificate.NotAfter.ToShortDateString();
        }

        return "";
    }

    /// <summary>
    /// Obtiene información extra sobre el chain del certificado.
    /// </summary>
    /// <param name="certificate">Certificado.</param>
    /// <returns>Resultado.</returns>
    public static Result OnlineChainStatus(this X509Certificate2 certificate)
    {
        // Building the chain with online revocation checking can reach the network. Any exception
        // thrown here is caught below and turned into a single ExceptionChainStatus message.
        try
        {
            var chain = new X509Chain();
            var policy = chain.ChainPolicy;
            policy.RevocationMode = X509RevocationMode.Online;
            bool buildResult = chain.Build(certificate);
            // An empty ChainStatus means the build reported no problem, so OK is returned without
            // creating a builder.
            if (chain.ChainStatus.Length == 0)
            {
                return Result.OK_static;
            }
            var resultBuilder = new ResultBuilder();
            // Each status other than NoError adds one ErrorChainStatus message carrying its
            // StatusInformation text.
            foreach (var status in chain.ChainStatus)
            {
                if (status.Status == X509ChainStatusFlags.NoError)
                {
                    continue;
                }

                resultBuilder.Add(ErrorChainStatus(status.StatusInformation));
            }
            return resultBuilder;
        }
        catch (Exception ex)
        {
            return new ResultBuilder().Add(ExceptionChainStatus(ex));
        }
    }

    /// <summary>
    /// Collects every subject component that starts with prefix and joins their values with
    /// Separator. Example: the subject "CN=A, OU=1, OU=2" with prefix "OU=" gives "1-2". When
    /// nothing matches, the result is an empty string.
    /// </summary>
    private static string ExtractNTAsString(this X509Certificate2 c, string prefix)
    {
        string result = "";
        string[] components = c.Subject.Split(new[] { ',' }, StringSplitOptions.RemoveEmptyEntries);
        foreach (string component in components)
        {
            string trimmed = component.Trim().Replace("organizationIdentifier=VATES-", "2.5.4.97=").Replace("OID.2.5.4.97=VATES-", "2.5.4.97=").Replace("SERIALNUMBER=IDCES-", "SERIALNUMBER="); // 2.5.4.97 como lo nombra .NET en Linux y en Windows
            if (trimmed.StartsWith(prefix))
            {
                if (!string.IsNullOrEmpty(result))
                {
                    result += Separator;
                }

                // Extraemos el valor o los valores de la cadena
                result += trimmed.Substring(prefix.Length);
            }
        }
        return result;
    }

    private static CertificateType? DetectTipoCertificado(this X509Certificate2 c)
    {
        var extensionPolizas = c.Extensions.FirstOrDefault(extension => extension.Oid?.Value == "2.5.29.32");

        if (extensionPolizas == null)
        {
            return null;
        }

        // GetText returns the OIDs and IA5/UTF8 strings of the extension one per line, or an empty
        // string if parsing throws, so an unreadable extension also yields no type.
        string policyContent = Asn1TextExtractor.GetText(extensionPolizas.RawData, AsnEncodingRules.BER);

        if (string.IsNullOrEmpty(policyContent))
        {
            return null;
        }

        // Matching is by substring, and the order of the checks decides the type. A Device string
        // such as "1.3.6.1.4.1.18332.55.2.1.3" also contains the SelfEmployed string
        // "1.3.6.1.4.1.18332.55.2.1", so Device must be tested before SelfEmployed.
        if (policyContent.ContainsAny(["1.3.6.1.4.1.18332.55.2.1.3", "1.3.6.1.4.1.18332.56.4.1"]))
        {
            return CertificateType.Device;
        }

        if (policyContent.ContainsAny(["1.3.6.1.4.1.18332.56.1.1", "1.3.6.1.4.1.18332.53.1" ]))
        {
            return CertificateType.Person;
        }

        // 2.16.724.1.3.5.6.2 - Certificado autentificación TSP signatura
        if (policyContent.ContainsAny(["1.3.6.1.4.1.18332.56.2.1"]) &&
            !policyContent.ContainsAny(["1.3.6.1.4.1.18332.56.3.3", "2.16.724.1.3.5.6.2"]))
        {
            // This line is reached only when "1.3.6.1.4.1.18332.56.2.1" is present without either
            // representation OID. With one of those present, control falls through, and the
            // certificate becomes RepresentationOfLegalEntity unless the CompanySeal OID is also
            // found first.
            return CertificateType.Person;
        }

        if (policyContent.ContainsAny(["1.3.6.1.4.1.18332.55.1.1.2.14"]))
        {
            return CertificateType.CompanySeal;
        }

        if (policyContent.ContainsAny(["1.3.6.1.4.1.18332.56.3.3", "2.16.724.1.3.5.6.2"]))
        {
            return CertificateType.RepresentationOfLegalEntity;
        }

        if (policyContent.ContainsAny(["1.3.6.1.4.1.18332.55.2.1", "2.16.724.1.3.5.4.1", "2.16.724.1.3.5.5.1"]))
        {
            return CertificateType.SelfEmployed;
        }

        return null;
    }

    /// <summary>
    /// Obtener la información desde un certificado digital EFT.
    /// </summary>
    /// <param name="certificate"></param>
    /// <returns></returns>
    public static ResultBuilder<CertificateInfo> GetTaxCertInfoRaw(this X509Certificate2 certificate)
    {
        // A null type yields only ErrorNoTaxInfo. Each case below builds a CertificateInfo with
        // the same certificate, serial number and NotAfter, and the cases differ in which subject
        // components fill TaxID, DeviceID and Description.
        var type = DetectTipoCertificado(certificate);
        if (type == null)
        {
            return new ResultBuilder<CertificateInfo>().Add(ErrorNoTaxInfo);
        }

        switch (type)
        {
            case CertificateType.Device:
                // Devices get an empty TaxID. The OU values form DeviceID, and Description joins
                // the serial-number and CN values with Separator.
                return
                    new ResultBuilder<CertificateInfo>(new CertificateInfo()
                    {
                        Certificate = certificate,
                        SerialNumber = certificate.SerialNumber,
                        TaxType = CertificateType.Device,
                        TypeDescription = CertificateType.Device.Description(),
                        TaxID = "",
                        DeviceID = certificate.ExtractNTAsString("OU="),
                        Description = certificate.ExtractNTAsString("serialNumber=") + Separator + certificate.ExtractNTAsString("CN="),
                        ExpirationDate = certificate.NotAfter,
                    });
            case CertificateType.Person:
                // For people, TaxID comes from PersonNT, which tries several subject attributes in
                // turn. Description is the given name and surname separated by a space.
                return new ResultBuilder<CertificateInfo>(
                    new CertificateInfo()
                    {
                        Certificate = certificate,
                        SerialNumber = certificate.SerialNumber,
                        TaxType = CertificateType.Person,
                        TypeDescription = CertificateType.Person.Description(),
                        TaxID = certificate.PersonNT(),
                        DeviceID = "",
                        Description = certificate.ExtractNTAsString("GIVENNAME=") + " " 
                                                        + certificate.ExtractNTAsString("SURNAME="),
                        ExpirationDate = certificate.NotAfter,
                    }
                  );
            case CertificateType.CompanySeal:
                return new ResultBuilder<CertificateInfo>(new CertificateInfo()
                {
                    Certificate = certificate,
                    SerialNumber = certificate.SerialNumber,
                    TaxType = CertificateType.CompanySeal,
                    TypeDescription = CertificateType.CompanySeal.Description(),
                    TaxID = certificate.ExtractNTAsString("2.5.4.97="),
                    DeviceID = "",
                    Description = certificate.ExtractNTAsString("CN="),
                    ExpirationDate = certificate.NotAfter,
                });
            case CertificateType.RepresentationOfLegalEntity:
                // A representative's description joins the CN value with the person's given name
                // and surname, giving "CN value-Given Surname".
                var desc = new CertificateInfo()
                {
                    Certificate = certificate,
                    SerialNumber = certificate.SerialNumber,
                    TaxType = CertificateType.RepresentationOfLegalEntity,
                    TypeDescription = CertificateType.RepresentationOfLegalEntity.Description(),
                    TaxID = certificate.ExtractNTAsString("2.5.4.97="),
                    DeviceID = "",
                    Description = certificate.ExtractNTAsString("CN=") + Separator + certificate.ExtractNTAsString("GIVENNAME=") + " "
                                                        + certificate.ExtractNTAsString("SURNAME="),
                    ExpirationDate = certificate.NotAfter,
                };
                return new ResultBuilder<CertificateInfo>(
                    desc);
            // TaxID reads the "OID.2.5.4.705=" component, and the OU values serve as the
            // description.
            case CertificateType.SelfEmployed:
                return new ResultBuilder<CertificateInfo>(new CertificateInfo()
                {
                    Certificate = certificate,
                    SerialNumber = certificate.SerialNumber,
                    TaxType = CertificateType.SelfEmployed,
                    TypeDescription = CertificateType.SelfEmployed.Description(),
                    TaxID = certificate.ExtractNTAsString("OID.2.5.4.705="),
                    DeviceID = "",
                    Description = certificate.ExtractNTAsString("OU="),
                    ExpirationDate = certificate.NotAfter,
                });
        }
        // Reached only if type holds a value that none of the cases handles. It reports the same
        // error as an undetected type.
        return new ResultBuilder<CertificateInfo>().Add(ErrorNoTaxInfo);
    }

    /// <summary>
    /// Tags are tried in list order, and the first one found anywhere in the raw subject text
    /// decides where TaxID comes from. If none occurs, TaxID is empty. Extraction then goes through
    /// the normalization in ExtractNTAsString.
    /// </summary>
    private static string PersonNT(this X509Certificate2 c)
    {
        var tags = new List<string>(3);
        tags.Add("OID.1.3.6.1.4.1.11601.2.2.2.1="); // Dispositivo Flotante
        tags.Add("SERIALNUMBER="); // Nif propiamente dicho
        tags.Add("OID.1.3.6.1.4.1.11601.1=");  // Certificado NIE 
        foreach (string? item in tags)
        {
            if (c.Subject.Contains(item))
            {
                return c.ExtractNTAsString(item);
            }
        }

        return "";
    }

    /// <summary>
    /// Ordinal substring test that returns true as soon as one entry occurs, and false for an empty
    /// array.
    /// </summary>
    private static bool ContainsAny(this string c, string[] containsAny)
    {
        foreach (var serch in containsAny)
        {
            if (c.Contains(serch))
            {
                return true;
            }
        }
        return false;
    }

    /// <summary>
    /// Joins repeated subject values and composed descriptions. Changing it changes every DeviceID,
    /// TaxID and Description built here.
    /// </summary>
    private static string Separator = "-";
}
