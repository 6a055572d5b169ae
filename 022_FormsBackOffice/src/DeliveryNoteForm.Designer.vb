Partial Class DeliveryNoteForm
    Inherits CapaUtil.zFormBase

#Region "Windows Form Designer generated code "

    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents PrimaryTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents TabPageDetails As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SecondaryTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents SharedTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TabPageNotes As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents DsAlbaranesGestion As CapaDatos_Gestion.DsAlbaranesGestion
    Friend WithEvents Fecha_Albaran As CapaUtil.TellaNoEditorFecha
    Friend WithEvents DeliveryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Num_Albaran As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Codigo_Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarRepresentante As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodeMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents RepresentativeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarAlmacen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents WarehouseLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DeliveryLookupButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeliveryMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents AgencySearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AgencyMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PaymentLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TabPageAddress As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PaymentSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoAgencia As CapaUtil.TellaNoBotonMto
    Friend WithEvents Notas_Albaran5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Notas_Albaran4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Notas_Albaran3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Notas_Albaran2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Notas_Albaran1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents Serie As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Nombre_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Provincia_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Poblacion_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CP_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion2_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion1_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Nombre_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarDelegacion As CapaUtil.TellaNoBotonClick
    Friend WithEvents Delegacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EMail_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Provincia_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Poblacion_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CP_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion2_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion1_Delegacion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Total_Albaran As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Rec As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Ivas As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Total_Bases As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseCaptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecCaptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvaCaptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalCaptionLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Base1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatRate1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatAmount1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatRate2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatAmount2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatRate3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents VatAmount3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeRate1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeAmount1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeRate2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeAmount2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeRate3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeAmount3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseAmount1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseAmount2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseAmount3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecAmount1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecAmount2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecAmount3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvaAmount1Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvaAmount2Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvaAmount3Label As CapaUtil.TellaNoLabelFormat
    Friend WithEvents IvaTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RecTotalLabel As CapaUtil.TellaNoLabelFormat

#End Region

End Class
