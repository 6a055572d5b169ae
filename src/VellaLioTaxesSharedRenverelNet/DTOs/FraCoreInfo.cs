/*
 * Holds an invoice in serializable form: issuer, document type, recipient, series and number,
 * dates, rectified-invoice data, replaced invoices, lines, VAT breakdown and total. FraCoreInfo
 * owns lists of FraCoreInfo_Linea, FraCoreInfo_DesgloseIva and InfoFraSustituida. Its ToString
 * prints a header and the main fields, then prints each line and each breakdown row through their
 * ToString(int) with a five-space margin. String fields start as empty strings and the line and
 * breakdown lists start empty; FacturasSustituidas starts as null.
 */
using VellaLio.Taxes.ES;
using VellaLio.Taxes.Shared;
using System;
using System.Collections.Generic;
using System.Text;

namespace VellaLio.Taxes.SharedRenverelNet.DTOs
{
    /// <summary>
    /// Información agregada de la factura y la necesaria para generar un registro
    /// de acuerdo con el SII
    /// 
    /// IMPORTANTE: los campos anotados como RO trabajan en modo "RO", lo que significa
    /// que no deben ser rellenados pues se calculan automáticamente al construir
    /// el XML definitivo.
    /// </summary>
    [Serializable()]
    public class FraCoreInfo
    {
        /// <summary>
        /// Builds a multi-line dump. Destinatario_ValorID, the descriptions, addresses,
        /// rectified-invoice fields and FacturasSustituidas are not printed.
        /// </summary>
        public override string ToString()
        {
            StringBuilder sb = new StringBuilder();
            sb.AppendLine("=====================================================");
            sb.AppendLine("=====  FraCoreInfo");
            sb.AppendLine("=====================================================");

            // Concatenating a null NIF_Emisor prints an empty value rather than throwing.
            sb.AppendLine("NIF_Emisor             " + NIF_Emisor);
            sb.AppendLine($"TipoDocumento          {TipoDocumento}");
            sb.AppendLine($"Destinatario_TipoID    {Destinatario_TipoID}");
            sb.AppendLine("Serie                  " + Serie);
            sb.AppendLine($"Numero                 {Numero}");
            // DateTimeOffset values print in the current culture's format and include the offset.
            sb.AppendLine($"FechaEmision           {FechaEmision}");
            sb.AppendLine($"FechaOperacion         {FechaOperacion}");
            sb.AppendLine($"ImporteTotal           {ImporteTotal}");

            sb.AppendLine();
            sb.AppendLine("####  LINEAS  ######################################");
            sb.AppendLine();

            // Lineas is a public field that a caller may set to null, so the check keeps the dump
            // from throwing; each line is indented by five spaces.
            if (Lineas != null)
                Lineas.ForEach(line => sb.AppendLine(line.ToString(5)));


            sb.AppendLine();
            sb.AppendLine("####  DESGLOSE IVA  ######################################");
            sb.AppendLine();

            // Same null guard and five-space margin for the breakdown rows.
            if (DesgloseIva != null)
                DesgloseIva.ForEach(desglose => sb.AppendLine(desglose.ToString(5)));

            return sb.ToString();
        }

        /// <summary>
        /// Obligatorio
        /// </summary>
        public string NIF_Emisor = "";

        /// <summary>
        /// These default to FacturaCompleta and EU_VAT when the caller leaves them unset.
        /// </summary>
        public FiscalDocumentTypeID TipoDocumento = FiscalDocumentTypeID.FacturaCompleta;
        public IdDocumentTypeID Destinatario_TipoID = IdDocumentTypeID.EU_VAT;
        public string Destinatario_ValorID = "";
        public string Destinatario_Descripcion = "";

        /// <summary>
        /// Puede ser que la CPO no exista y no haya forma de poder
        /// extraerla de Destinatario_ValorID o de NIF_Emisor.
        /// </summary>
        public string Destinatario_CodigoPostal = "";

        /// <summary>
        /// Si no llega y hace falta se saca de Destinatario_DireccionCP
        /// </summary>
        public string Destinatario_Direccion = "";

        public string Destinatario_PaisAlfa2 = "";

        /// <summary>
        /// Maximo de contenido: 60 caracteres
        /// https://www.w3.org/TR/2004/REC-xmlschema-2-20041028/#string
        /// </summary>
        public string Serie = "";

        /// <summary>
        /// RO
        /// </summary>
        public int Numero = 0;

        public string Descripcion = "";

        /// <summary>
        /// RO
        /// </summary>
        public DateTimeOffset FechaEmision; 

        public DateTimeOffset FechaOperacion;

        /// <summary>
        /// Rellenable solo cuando TipoFactura = FacturaRectificativa. En caso contrario se debe dejar en su valor por 
        /// defecto o vacío.
        /// </summary>
        public string FacturaRectificada_Serie = "";

        /// <summary>
        /// These stay at zero and DateTime.MinValue unless set, which is the default state the note
        /// on FacturaRectificada_Serie refers to.
        /// </summary>
        public int FacturaRectificada_Numero;
        public DateTime FacturaRectificada_Fecha;
        public decimal FacturaRectificada_Base;
        public decimal FacturaRectificada_CuotaIVA;
        public decimal FacturaRectificada_CuotaRE;
        public decimal FacturaRectificada_ImporteTotal;

        /// <summary>
        /// Unlike Lineas and DesgloseIva, this list starts null, so readers must check it before
        /// iterating.
        /// </summary>
        public List<InfoFraSustituida> FacturasSustituidas = null;

        /// <summary>
        /// Starts empty so callers can Add lines directly.
        /// </summary>
        public List<FraCoreInfo_Linea> Lineas = new List<FraCoreInfo_Linea>();

        /// <summary>
        /// RO
        /// </summary>
        public List<FraCoreInfo_DesgloseIva> DesgloseIva = new List<FraCoreInfo_DesgloseIva>();

        /// <summary>
        /// RO
        /// </summary>
        public decimal ImporteTotal;
    }

    /// <summary>
    /// One invoice line: quantity, price, VAT and RE percentages, two totals and classification
    /// enums.
    /// </summary>
    [Serializable()]
    public class FraCoreInfo_Linea
    {
        public string Descripcion = "";
        public decimal Cantidad;
        public decimal Precio;
        public bool IVA_Incluido;
        public decimal PorcentajeIVA;
        public decimal PorcentajeRE;
        public decimal Total_Sin_Dto_Linea;
        public decimal Total_Real_Linea;
        public ProductOrService ProductoServicio;
        public ModoOperacionIvaID IvaModo;
        public RegimenIvaID IvaRegimen;

        /// <summary>
        /// Delegates with a zero margin, so this override and ToString(0) produce identical text.
        /// </summary>
        public override string ToString()
        {
            return ToString(0);
        }

        /// <summary>
        /// Prefixes every output line with leftMargin spaces; for example, 5 gives "     Cantidad
        /// ...". A negative margin makes the string constructor throw ArgumentOutOfRangeException.
        /// </summary>
        public string ToString(int leftMargin)
        {
            string m = new string(' ', leftMargin);

            StringBuilder sb = new StringBuilder();
            sb.AppendLine($"{m}========================================================");
            sb.AppendLine($"{m}Descripcion           " + Descripcion);
            // Decimals print with their stored scale and the current culture's separator, so 10.50
            // stays 10.50 rather than 10.5.
            sb.AppendLine($"{m}Cantidad              {Cantidad}");
            sb.AppendLine($"{m}Precio                {Precio}");
            sb.AppendLine($"{m}IVA_Incluido          {IVA_Incluido}");
            sb.AppendLine($"{m}PorcentajeIVA         {PorcentajeIVA}");
            sb.AppendLine($"{m}PorcentajeRE          {PorcentajeRE}");
            sb.AppendLine($"{m}Total_Sin_Dto_Linea   {Total_Sin_Dto_Linea}");
            sb.AppendLine($"{m}Total_Real_Linea      {Total_Real_Linea}");
            // Enum fields print by member name, or as a number when the value is not a defined
            // member.
            sb.AppendLine($"{m}ProductoServicio      {ProductoServicio}");
            sb.AppendLine($"{m}IvaModo               {IvaModo}");
            sb.AppendLine($"{m}IvaRegimen            {IvaRegimen}");

            return sb.ToString();
        }
    }

    /// <summary>
    /// One VAT breakdown row: taxable base, VAT percentage and amount, RE percentage and amount.
    /// </summary>
    [Serializable()]
    public class FraCoreInfo_DesgloseIva
    {
        public decimal BaseImponible;
        public decimal PorcentajeIVA;
        public decimal CuotaIVA;
        public decimal PorcentajeRE;
        public decimal CuotaRE;

        public override string ToString()
        {
            return ToString(0);
        }

        /// <summary>
        /// Uses the same margin handling as FraCoreInfo_Linea.ToString(int) and ends with a dashed
        /// separator, so consecutive rows stay apart in the dump.
        /// </summary>
        public string ToString(int leftMargin)
        {
            string m = new string(' ', leftMargin);

            StringBuilder sb = new StringBuilder();
            sb.AppendLine($"{m}========================================================");
            sb.AppendLine($"{m}BaseImponible     {BaseImponible}");
            sb.AppendLine($"{m}PorcentajeIVA     {PorcentajeIVA}");
            sb.AppendLine($"{m}CuotaIVA          {CuotaIVA}");
            sb.AppendLine($"{m}PorcentajeRE      {PorcentajeRE}");
            sb.AppendLine($"{m}CuotaRE           {CuotaRE}");
            sb.AppendLine($"{m}--------------------------------------------------------");

            return sb.ToString();
        }
    }

    /// <summary>
    /// Identifies one replaced invoice by date-time, series and number. Numero is a string here,
    /// unlike the int Numero of FraCoreInfo.
    /// </summary>
    [Serializable()]
    public class InfoFraSustituida
    {
        public DateTime FechaHora;
        public string Serie = "";
        public string Numero = "";
    }
}
