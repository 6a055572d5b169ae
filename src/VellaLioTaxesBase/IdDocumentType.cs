namespace VellaLio.Taxes;

/// <summary>
/// Tablas de referencia de la AEAT
/// '[Código][Tipo de documento identificativo]
/// ['01' NIF del titular del contrato de suministro]
/// ['02' Pasaporte]
/// ['03' Documento oficial de identificación expedido por el país o territorio de residencia]
/// ['04' Certificado de residencia]
/// ['05' Otro documento probatorio
/// '
/// https://sede.agenciatributaria.gob.es/Sede/normativa-criterios/criterios-administrativos/17-iva-otros-impuestos/17-6-suministro-inmediato-informacion.html?faqid=bbf4fd24e7428010VgnVCM1000001d4a90aRCRD
/// </summary>
public class IdDocumentType {
    public IdDocumentTypeID ID;
    public Func<String> Name;
}

/// <summary>
/// Tablas de referencia de la AEAT
/// '[Código][Tipo de documento identificativo]
/// ['01' NIF del titular del contrato de suministro]
/// ['02' Pasaporte]
/// ['03' Documento oficial de identificación expedido por el país o territorio de residencia]
/// ['04' Certificado de residencia]
/// ['05' Otro documento probatorio
/// '
/// https://sede.agenciatributaria.gob.es/Sede/normativa-criterios/criterios-administrativos/17-iva-otros-impuestos/17-6-suministro-inmediato-informacion.html?faqid=bbf4fd24e7428010VgnVCM1000001d4a90aRCRD
/// </summary>
public static class IdDocumentType_Set {
    /// <summary>
    /// Tablas de referencia de la AEAT
    /// '[Código][Tipo de documento identificativo]
    /// ['01' NIF del titular del contrato de suministro]
    /// ['02' Pasaporte]
    /// ['03' Documento oficial de identificación expedido por el país o territorio de residencia]
    /// ['04' Certificado de residencia]
    /// ['05' Otro documento probatorio
    /// '
    /// https://sede.agenciatributaria.gob.es/Sede/normativa-criterios/criterios-administrativos/17-iva-otros-impuestos/17-6-suministro-inmediato-informacion.html?faqid=bbf4fd24e7428010VgnVCM1000001d4a90aRCRD
    /// </summary>
    public static IdDocumentType NIF => new IdDocumentType() {
        ID = IdDocumentTypeID.NIF,
        Name = () => "NIF",
    };
    /// <summary>
    /// Tablas de referencia de la AEAT
    /// '[Código][Tipo de documento identificativo]
    /// ['01' NIF del titular del contrato de suministro]
    /// ['02' Pasaporte]
    /// ['03' Documento oficial de identificación expedido por el país o territorio de residencia]
    /// ['04' Certificado de residencia]
    /// ['05' Otro documento probatorio
    /// '
    /// https://sede.agenciatributaria.gob.es/Sede/normativa-criterios/criterios-administrativos/17-iva-otros-impuestos/17-6-suministro-inmediato-informacion.html?faqid=bbf4fd24e7428010VgnVCM1000001d4a90aRCRD
    /// </summary>
    public static IdDocumentType EU_VAT => new IdDocumentType() {
        ID = IdDocumentTypeID.EU_VAT,
        Name = () => "NIF intracomunitario (EU VAT)",
    };
    /// <summary>
    /// Tablas de referencia de la AEAT
    /// '[Código][Tipo de documento identificativo]
    /// ['01' NIF del titular del contrato de suministro]
    /// ['02' Pasaporte]
    /// ['03' Documento oficial de identificación expedido por el país o territorio de residencia]
    /// ['04' Certificado de residencia]
    /// ['05' Otro documento probatorio
    /// '
    /// https://sede.agenciatributaria.gob.es/Sede/normativa-criterios/criterios-administrativos/17-iva-otros-impuestos/17-6-suministro-inmediato-informacion.html?faqid=bbf4fd24e7428010VgnVCM1000001d4a90aRCRD
    /// </summary>
    public static IdDocumentType PASSPORT => new IdDocumentType() {
        ID = IdDocumentTypeID.PASSPORT,
        Name = () => "Pasaporte",
    };
    /// <summary>
    /// Tablas de referencia de la AEAT
    /// '[Código][Tipo de documento identificativo]
    /// ['01' NIF del titular del contrato de suministro]
    /// ['02' Pasaporte]
    /// ['03' Documento oficial de identificación expedido por el país o territorio de residencia]
    /// ['04' Certificado de residencia]
    /// ['05' Otro documento probatorio
    /// '
    /// https://sede.agenciatributaria.gob.es/Sede/normativa-criterios/criterios-administrativos/17-iva-otros-impuestos/17-6-suministro-inmediato-informacion.html?faqid=bbf4fd24e7428010VgnVCM1000001d4a90aRCRD
    /// </summary>
    public static IdDocumentType RESIDENCE_CERT => new IdDocumentType() {
        ID = IdDocumentTypeID.RESIDENCE_CERT,
        Name = () => "Certificado de residencia",
    };
    /// <summary>
    /// Tablas de referencia de la AEAT
    /// '[Código][Tipo de documento identificativo]
    /// ['01' NIF del titular del contrato de suministro]
    /// ['02' Pasaporte]
    /// ['03' Documento oficial de identificación expedido por el país o territorio de residencia]
    /// ['04' Certificado de residencia]
    /// ['05' Otro documento probatorio
    /// '
    /// https://sede.agenciatributaria.gob.es/Sede/normativa-criterios/criterios-administrativos/17-iva-otros-impuestos/17-6-suministro-inmediato-informacion.html?faqid=bbf4fd24e7428010VgnVCM1000001d4a90aRCRD
    /// </summary>
    public static IdDocumentType FOREIGN_OFFICIAL_ID => new IdDocumentType() {
        ID = IdDocumentTypeID.FOREIGN_OFFICIAL_ID,
        Name = () => "Documento oficial de identificación expedido por el país o territorio de residencia",
    };
    /// <summary>
    /// Tablas de referencia de la AEAT
    /// '[Código][Tipo de documento identificativo]
    /// ['01' NIF del titular del contrato de suministro]
    /// ['02' Pasaporte]
    /// ['03' Documento oficial de identificación expedido por el país o territorio de residencia]
    /// ['04' Certificado de residencia]
    /// ['05' Otro documento probatorio
    /// '
    /// https://sede.agenciatributaria.gob.es/Sede/normativa-criterios/criterios-administrativos/17-iva-otros-impuestos/17-6-suministro-inmediato-informacion.html?faqid=bbf4fd24e7428010VgnVCM1000001d4a90aRCRD
    /// </summary>
    public static IdDocumentType OTHER => new IdDocumentType() {
        ID = IdDocumentTypeID.OTHER,
        Name = () => "Otro documento",
    };

    public static readonly IReadOnlyDictionary<IdDocumentTypeID, IdDocumentType> DocumentTypes;
    private static readonly Dictionary<IdDocumentTypeID, IdDocumentType> _DocumentTypes;
    static IdDocumentType_Set() {
        _DocumentTypes = new List<IdDocumentType>() {
      NIF,
      EU_VAT,
      PASSPORT,
      RESIDENCE_CERT,
      FOREIGN_OFFICIAL_ID,
      OTHER
    }.ToDictionary(x => x.ID);

        DocumentTypes = _DocumentTypes;
    }
}
