''' <summary>
''' The article's forced VAT regime (Articulos.RegimenIvaForzado, -1 when none) on the article
''' screens: whether its caption and combo show, and the regimes the combo offers.
''' </summary>
Friend Module ControlLayoutHelper

    ''' <summary>
    ''' Bars and hospitality: the screens show the forced VAT regime caption.
    ''' </summary>
    Public Function EsModoBaresOHosteleria() As Boolean
        Return AppConfiguration.TpvHostelero() OrElse AppConfiguration.SectorHosteleria()
    End Function

    ''' <summary>
    ''' The regime may be forced, so its combo shows, where the caption shows.
    ''' </summary>
    Public Function PermitirForzarIVA() As Boolean
        Return EsModoBaresOHosteleria()
    End Function

    ''' <summary>
    ''' Fills a regime combo: none (-1), then the numbered VAT regimes by their code.
    ''' </summary>
    Public Sub Combo(ByVal Cmb As CapaUtil.TellaNoEditorCombo)
        Cmb.Items.Clear()
        Cmb.Items.Add(-1, "")
        For Each Regimen As VellaLio.Taxes.ES.RegimenIvaID In [Enum].GetValues(GetType(VellaLio.Taxes.ES.RegimenIvaID))
            Dim Nombre As String = Regimen.ToString
            ' Only the numbered regimes (T01_..., T53_...) are codes a document can carry.
            If Nombre.Length > 4 AndAlso Nombre(0) = "T"c AndAlso Char.IsDigit(Nombre(1)) AndAlso Nombre(3) = "_"c Then
                Cmb.Items.Add(CInt(Regimen), Nombre.Substring(1, 2) & " " & Nombre.Substring(4).Replace("_", " "))
            End If
        Next
    End Sub

End Module
