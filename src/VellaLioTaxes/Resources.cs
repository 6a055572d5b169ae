/*
 * Central catalog of error messages and fixed texts for the tax code. Most members are
 * expression-bodied static properties that pass a code and a Spanish text to Message.NewUserError
 * on every read. Parameterized members are static methods that splice their argument into the
 * text. One member uses Message.NewInternalError, which takes only a text. The tail holds plain
 * string constants, such as identifiers, country names and texts for the TicketBAI signing and
 * Bizkaia engine code, and these produce no Message.
 */
using VellaLio.Infrastructure;

namespace VellaLio.Taxes;

public static class Resources
{
    /// <summary>
    /// Because the property is expression-bodied, each read calls Message.NewUserError again rather
    /// than returning a stored field.
    /// </summary>
    public static Message Error_NotImplemented =>
        Message.NewUserError("EE-100-000", "La característica no está cubierta en la versión actual");


    public static Message Error_NIF_Vacio => Message.NewUserError("HD.1.1.2.R", "El NIF no puede estar vacio.");
    
    public static Message Error_NIF_NoNormalizado => Message.NewUserError("HD.1.1.3.R", "El NIF debe estar sin guiones, separadores, ni espacios");
    
    public static Message Error_Nombre_Vacio     => Message.NewUserError("HV.1.0.1.R" , "El nombre no puede estar vacio");
    
    public static Message Error_Apellido_Vacio    => Message.NewUserError("HV.1.0.3.R" , "El Apellido no puede estar vacio" );
    
    public static Message Error_Epigrafe_Vacio  => Message.NewUserError("HV.1.0.16" , "El epigrafe está vacio (no era obligatorios informar antes de Vfact2.0)" );
    
    /// <summary>
    /// The argument is concatenated inside parentheses, so Error_Epigrafe("X") yields a text ending
    /// in "(X)"; a null argument concatenates as an empty string, giving "()".
    /// </summary>
    public static Message Error_Epigrafe(string s) => Message.NewUserError( "HV.1.0.17"    , "El epigrafte no existe en el desplegable ("+s+")" );
    
    public static Message Error_InvoiceNull        => Message.NewUserError( "HU.1.1.2.R", "La factura es nula. Revise los parametros pasados" );
    
    /// <summary>
    /// This member and Error_PaisNoCoincide share the code HV.2.3.6.R, so a consumer telling them
    /// apart has to look at the text rather than the code.
    /// </summary>
    public static Message Error_PaisNoUE  => Message.NewUserError( "HV.2.3.6.R"  , "Codigo de pais, validado contra el catalogo de estados peninsulares y extranjeros de la AEAT (Tabla 36)" );
    
    public static Message Error_PaisNoCoincide   => Message.NewUserError( "HV.2.3.6.R"  , "El país informado no coincide con el pais del NIF" );
    
    public static Message Error_LongitudIncorrectaNIF => Message.NewUserError("HV.1.1.5.R", "El NIF tiene una longitud incorrecta");
    public static Message Error_FormatoIncorrectoNIF => Message.NewUserError("HV.1.1.6.R", "El NIF tiene un formato incorrecto");
    /// <summary>
    /// Unlike its neighbours, this member builds its Message with NewInternalError and passes only
    /// a text, with no code.
    /// </summary>
    public static Message Error_NoSeHaPodidoExtraerInfo => Message.NewInternalError( "El documento no encaja con el usuario usado para la autenticación" );
    /// <summary>
    /// The argument is placed between fixed words, so Error_RegimenIncompatible("X") reads "La
    /// clave del régimen X es incompatible con la operación ...".
    /// </summary>
    public static Message Error_RegimenIncompatible(string s) =>
        Message.NewUserError("VFY1.14", "La clave del régimen " + s + " es incompatible con la operación (Check clave operacion-regimen)");
    public static Message Error_ModoIvaIncompatible(string s) =>
        Message.NewUserError("VFY1.13", "El modo IVA " + s + " es incompatible con la operación (Check modo iva-operación)");
    public static Message Error_CalificacionOperacionS2 => Message.NewUserError("VFY1.10", "La clave del regimen indica sujeta o no sujeta exenta pero el indicador Art 7 14 está informado a S (Error warning)");
    public static Message Error_LimiteFraSimplif => Message.NewUserError("VFY1.9", "El importe total de la factura simplificada supera el límite ($2.1.3.2) recomendado por la AEAT");
    public static Message Error_EnRegimenGeneralNoE2niE3 => Message.NewUserError("VFY1.8", "En regimen general no pueden venir informada las claves E2 e E3 (Check clave regimen)");

    /// <summary>
    /// RD 1007/2021, art. 14.7
    /// </summary>
    public static Message Error_ClaveRegimen03_REBU => Message.NewUserError("VFY1.7", "Adaptar los campos Tipo No Sujeta y Tipo No Sujeta Loc para regimen REBU según RD1007/2023 artículo 14 punto 7");
    
    /// <summary>
    /// RD 1007, art. 14.8
    /// </summary>
    public static Message Error_ClaveRegimen04_OroInversion => Message.NewUserError("VFY1.6", "Adaptar los campos Tipo No Sujeta y Tipo No Sujeta Loc para regimen Oro de inversión RD1007/2023 art 14 punto 8");
    
    public static Message Error_ClaveRegimen07_CriterioCaja => Message.NewUserError("VFY1.5", "El emisor es un acogido a regimen especial criterio de caja pero el adquiriente no");
    public static Message Error_ClaveRegimenn08_IGIC_IPSI => Message.NewUserError("VFY1.4", "El impuesto es IPSI o IGIC pero el fiscal year preference tiene el valor 05");

    /// <summary>
    /// The VFY-prefixed codes here and above are fixed literals, so changing one changes what every
    /// consumer of that Message sees.
    /// </summary>
    public static Message Error_DocFiscalSinInfo => Message.NewUserError("VFY28", "El FiscalDocument debe llevar la InfoBuyer o Anonymous type buyer en espacio extranjero");

    public static Message Error_SinInfoComprador => Message.NewUserError("BV.Buyer", "La factura debe incluir la información de al menos un comprador");

    /// <summary>
    /// This member and Error_NumSustituidas both use the code BV.Sustituida, so only the text
    /// separates a missing substituted invoice from a wrong count.
    /// </summary>
    public static Message Error_SinInfoRectificativas => Message.NewUserError("BV.Rectificada", "La factura aplica una rectificación pero no incluye la información requerida de ninguna factura rectificada");
    
    public static Message Error_SinInfoSustitutivas => Message.NewUserError("BV.Sustituida", "La factura aplica una factura sustitutiva pero no incluye la información requerida de ninguna factura sustituida");
    
    /// <summary>
    /// The count is interpolated, so n = 3 gives "Hay 3 facturas a sustituir. Solo se pueden
    /// sustituir una."
    /// </summary>
    public static Message Error_NumSustituidas(int n) => Message.NewUserError("BV.Sustituida", $"Hay {n} facturas a sustituir. Solo se pueden sustituir una.");

    public static Message Error_SinDescripcionOperacion => Message.NewUserError("BV.Operacion", "La factura debe incluir la descripción de la operación");
    
    public static Message Error_FormatoVeriFactuID => Message.NewUserError("VFY-30", "El formato de la url VeriFACTU es incorrecto");
    
    /// <summary>
    /// The argument is followed by a period, so Error_SinDescripcionLinea("2") ends with "de la
    /// linea 2.".
    /// </summary>
    public static Message Error_SinDescripcionLinea(string s) => Message.NewUserError("BV.Linea", "Debe incluir la descripción de la linea " + s + ".");
    
    public static Message Error_TaxSystemNotDefined => Message.NewUserError("SysData.NotInit", "El sistema tributario en el que se opera no está definido");

    public static Message Error_SellerInfoNull => Message.NewUserError("Seller.Null", "No se ha definido la clave publica del seller");

    public static Message Error_SellerInfoRepetido => Message.NewUserError("Seller.Rep", "No se pueden repetir operaciones por el mismo usuario en el mismo contexto");

    /// <summary>
    /// This member concatenates the NIF, while the next one interpolates it; in both cases a null
    /// NIF leaves an empty gap in the text.
    /// </summary>
    public static Message Error_SellerNoRegistrado(string sNIF) => Message.NewUserError("Seller.N_NIF", "No existe el seller con NIF " + sNIF + ".");

    public static Message Error_SellerSinCertificado(string sNIF) => Message.NewUserError("Seller.N_Certif", $"El emisor con NIF={sNIF} no tiene cargado el certificado");

    public static Message Error_SellerNIFCertificado => Message.NewUserError("Seller.Ns_Cert", "El certificado cargado no coincide con el NIF usuario");
    
    public static Message Error_SellerDEVCertificado => Message.NewUserError("Seller.Dev_Cert", "Debe usarse un certificado de pruebas");
    
    public static Message Error_SellerNeedsReset(string sNIF) => Message.NewUserError("Seller.N_Reset", $"El emisor con NIF={sNIF} necesita reiniciar su cola y cadena de hash");

    public static Message Error_VeriFactuTipoCertif => Message.NewUserError("Seller.Cert", "El certificado de usuario no es de VERIFACTU. Compruebe el modo de operacion");

    public static Message Error_VeriFactuModoNoDisp => Message.NewUserError("VFY.MOD", "El modo de operación VERIFACTU no está disponible");

    public static Message Error_VeriFactuClienteWeb => Message.NewUserError("VFY.WEB", "El cliente Web para comunicaciones VERIFACTU no está definido");

    /// <summary>
    /// The detail is appended after " - ", so Error_VeriFactuErrorEnvio("timeout") ends with "a
    /// VERIFACTU - timeout".
    /// </summary>
    public static Message Error_VeriFactuErrorEnvio(string s)=> Message.NewUserError("VFY.SEN", "Se ha producido un error al enviar la operacion a VERIFACTU - "+s);

    /// <summary>
    /// This member and the next use Seller-prefixed codes even though their texts concern VERIFACTU
    /// communication, so filtering on the VFY prefix alone would miss them.
    /// </summary>
    public static Message Error_VeriFactuErrorEnvioProtocolo(string s)=> Message.NewUserError("Seller.Prot", "Procorolo incorrecto en la comunicacion con VERIFACTU - " + s);

    public static Message Error_VeriFactuRespIncoherente(string s)=> Message.NewUserError("Seller.Resp", "La respuesta de VERIFACTU es incoherente - " + s);

    public static Message Error_VeriFactuTransitionDate => Message.NewUserError("Date.Err", "La transición a VERIFACTU no puede ser anterior a la fecha de lanzamiento");

    public static Message Error_ModoEnvioIncorrecto => Message.NewUserError("VBus02", "El modo de envio no es correcto");

    public static Message Error_TipoCertifIncorrecto => Message.NewUserError("VBus01", "El tipo de certificado usado para el envio no es correcto");

    public static Message SinSignatureValue => Message.NewUserError( "JBC.XAdES" , "El documento antes de firmado. Activa el parametro correspondiente" );

    /// <summary>
    /// The HD.1.1.x members from here to the end of this group describe NIF format failures, each
    /// with its own distinct code.
    /// </summary>
    public static Message Error_NoCorregible => Message.NewUserError( "HD.1.1.4.R", "No se ha podido 'normalizar' el NIF debido a que parece equivocado o hay un error de tipeo" );

    public static Message Error_NIF_LetraInicial => Message.NewUserError( "HD.1.1.7.R", "El formato del NIF-IVA no es 'letras digitos'" );
    
    public static Message Error_NIF_Guion1 => Message.NewUserError( "HD.1.1.8.R", "El formato del NIF-IVA no se corresponde con un guión de separación" );

    public static Message Error_NIF_Numeros => Message.NewUserError("HD.1.1.9.R", "El formato del NIF-IVA no se corresponde con adecuado" );
    
    public static Message Error_NIF_Guion2 => Message.NewUserError( "HD.1.1.10.R", "El formato del NIF-IVA no tiene el guión adecuado de separación" );

    public static Message Error_NIF_control => Message.NewUserError( "HD.1.1.11.R", "El dígito de control del NIF no coincide con el cálculo" );

    // Members that VellaLioTaxes's files name and this class lacked (added from their use).
    public static string Error_TaxRegistryListContext_SaveChanges => "SysData.TaxRegistryList.SaveChanges";

    /// <summary>
    /// These dotted identifiers follow the style of the Message codes above, but as bare strings
    /// they create no Message; a caller has to wrap them itself.
    /// </summary>
    public static string TaxEngineErrorExcepcion => "SysData.TaxEngine.Exception";

    /// <summary>Prefix of the XAdES signature element of a signed event record (see VerifactuFirma.DsPrefix).</summary>
    public static string vRegEventoFacturacion_0_1_0_EsquemaXAdES_X509 => "ds";

    /// <summary>
    /// The country names are display texts, returned as plain strings with no code attached.
    /// </summary>
    public static string Country_ES => "España";
    public static string Country_ES_ARABA => "Araba/Álava";
    public static string Country_ES_BIZKAIA => "Bizkaia";
    public static string Country_ES_GIPUZKOA => "Gipuzkoa";
    public static string Country_ES_NAVARRA => "Navarra";
    public static string Country_AD => "Andorra";
    public static string Country_OTROS => "Otros países";
    /// <summary>
    /// Both texts begin in lowercase and carry no code of their own.
    /// </summary>
    public static string Error_RegistrosNumeroNecesarios => "el número de respuestas no coincide con el de registros enviados";
    public static string Error_RegistroNoCorrespondeRespuesta => "la respuesta no corresponde al registro enviado";
    // Texts of TicketBaiFirma's messages (TicketBAI/TicketBaiFirma.cs).
    public static string Excepcion_firmando => "TICKETBAI_EXCEPCION_FIRMANDO";
    /// <summary>
    /// Error holds an identifier-style text, while Mensaje_vacio holds the readable wording for the
    /// same empty-or-invalid document case.
    /// </summary>
    public static string Error => "TICKETBAI_DOCUMENT_EMPTY_OR_INVALID";
    public static string Mensaje_vacio => "Documento vacío o inválido";
    public static string Error_Firmando => "TICKETBAI_ERROR_FIRMANDO";
    public static string Certificado_no_valido => "Certificado no válido";
    /// <summary>
    /// The text ends in ": ", so anything concatenated after it is already separated from the
    /// label.
    /// </summary>
    public static string Error_al_firmar => "Error al firmar: ";
    // Texts of the Bizkaia engine (TicketBAI/v1_2_2/TicketBaiTaxEngineBizkaia_1_2_2.cs): the LROE section its
    // submissions open (income and invoices with TicketBAI, 1.1, as ControlFiscal's LROE_AltaBizkaia sends it) and its errors.
    public static string AppendHeaderBizkaia_Apartado_Apertura => "1.1";
    /// <summary>
    /// Despite the _Template suffix, neither text contains a format placeholder, so string.Format
    /// would return both unchanged.
    /// </summary>
    public static string Error_TaxEngineBizkaia_ModeloNoDefinido_Template => "El tipo de emisor no define el modelo LROE (140 o 240) del envío";
    public static string Error_TaxEngineBizkaia_EpigrafeNoDefinido_Template => "El emisor no tiene epígrafe por defecto, que el modelo 140 requiere";
}
