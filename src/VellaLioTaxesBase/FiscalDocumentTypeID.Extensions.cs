/*
 * Classifies fiscal document type values with plain membership tests and no shared state, so the
 * methods can be called in any order. The sets overlap: the FacturaRectif kinds count as both
 * complete and corrective, while FacturaRectifDeFraSimplif counts as corrective but neither
 * complete nor simplified.
 */
using System;

namespace VellaLio.Taxes;

public static class FiscalDocumentTypeID_Extensions {
    
    /// <summary>
    /// Works by exclusion: every value other than the two named here, including non-invoice types,
    /// yields true.
    /// </summary>
    public static Boolean EsFraIdentificada(this FiscalDocumentTypeID type) {
        if (type         == FiscalDocumentTypeID.FacturaSimplificadaNoIdentificada ||
            type         == FiscalDocumentTypeID.FacturaRectifDeFraSimplif) {
            return false;
        }
        return true;
    }
    /// <summary>
    /// FacturaRectifDeFraSimplif is left out, so it yields false here even though EsRectificativa
    /// returns true for it.
    /// </summary>
    public static Boolean EsFraCompleta(this FiscalDocumentTypeID type) {
        switch (type) {
            case FiscalDocumentTypeID.FacturaCompleta         : return true;
            case FiscalDocumentTypeID.FacturaRectif           : return true;
            case FiscalDocumentTypeID.FacturaRectifArt80_3    : return true;
            case FiscalDocumentTypeID.FacturaRectifArt80_4    : return true;
            case FiscalDocumentTypeID.FacturaRectifResto      : return true;
        }
        return false;
    }
    public static Boolean EsFraSimplificada(this FiscalDocumentTypeID type) {
        switch (type) {
            case FiscalDocumentTypeID.FacturaSimplificadaNoIdentificada  : return true;
            case FiscalDocumentTypeID.FacturaSimplificadaIdentificada    : return true;
        }
        return false;
    }
    public static Boolean EsFraSimplificadaIdentificada(this FiscalDocumentTypeID type) {
        if (type == FiscalDocumentTypeID.FacturaSimplificadaIdentificada) {
            return true;
        }
        return false;
    }
    public static Boolean EsRectificativa(this FiscalDocumentTypeID type) {
        switch (type) {
            case FiscalDocumentTypeID.FacturaRectif                   : return true;
            case FiscalDocumentTypeID.FacturaRectifArt80_3            : return true;
            case FiscalDocumentTypeID.FacturaRectifArt80_4            : return true;
            case FiscalDocumentTypeID.FacturaRectifResto              : return true;
            case FiscalDocumentTypeID.FacturaRectifDeFraSimplif       : return true;
        }
        return false;
    }
    /// <summary>
    /// FacturaSustitutiva is the only match, and none of the complete, simplified or corrective
    /// checks accept it.
    /// </summary>
    public static Boolean EsSustitutiva(this FiscalDocumentTypeID type) {
        if (type == FiscalDocumentTypeID.FacturaSustitutiva) {
            return true;
        }
        return false;
    }
}
