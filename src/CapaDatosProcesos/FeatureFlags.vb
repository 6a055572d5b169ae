''' <summary>
''' Answers edition, module, layout and country questions for the rest of the program through
''' parameterless shared Boolean functions, and every one of them returns the constant False. None
''' reads a field, a setting or another function, so the answers never change at run time and do not
''' depend on call order. Because each function stands alone, related checks such as a base module
''' and its professional level, or the several EsVersion_ and Is...Mode tests, are all False
''' together instead of one excluding another. IsEnabled, the only instance property, is read-only,
''' and as the class declares no constructor it keeps its default False on every instance.
''' </summary>
Public Class FeatureFlags

    Private _resultado As Boolean

    ''' <summary>
    ''' Read-only auto property, so only a constructor here can assign it.
    ''' </summary>
    Public ReadOnly Property IsEnabled As Boolean

#Region " Licencia de la instalación "
    ' Edition and module checks of the back-office screens. Like AppConfiguration's, they come with
    ' the installation's licence, which no file of this program holds or reads: without a licence
    ' every one answers False.

    ''' <summary>
    ''' The seven edition groups of report options (EditorCheckForm): each group's boxes are offered
    ''' and ticked by default only when its edition is licensed.
    ''' </summary>
    Public Shared Function IsGroup1Enabled() As Boolean
        ' Constant False, so no group-1 boxes are offered or ticked by default; each of the seven
        ' group functions has its own body, so changing one group's answer would not change the
        ' others.
        Return False
    End Function

    Public Shared Function IsGroup2Enabled() As Boolean
        Return False
    End Function

    Public Shared Function IsGroup3Enabled() As Boolean
        Return False
    End Function

    Public Shared Function IsGroup4Enabled() As Boolean
        Return False
    End Function

    Public Shared Function IsGroup5Enabled() As Boolean
        Return False
    End Function

    Public Shared Function IsGroup6Enabled() As Boolean
        Return False
    End Function

    Public Shared Function IsGroup7Enabled() As Boolean
        ' The last of the seven groups; with all seven answering False, the report options screen
        ' offers none of the edition-group boxes by this check.
        Return False
    End Function

    ''' <summary>
    ''' Point-of-sale order numbering module (the counters screen shows every series row).
    ''' </summary>
    Public Shared Function zgf_ModTPV_NumOrd() As Boolean
        ' False, so by this check the counters screen does not show every series row.
        Return False
    End Function

    ''' <summary>
    ''' Invoicing of delivery notes.
    ''' </summary>
    Public Shared Function DeliveryNoteInvoicingEnabled() As Boolean
        ' Answers False independently of DeliveryNotesEnabled, which is also False; neither
        ' function calls the other.
        Return False
    End Function

    ''' <summary>
    ''' Order-numbered data entry (the counters screen hides the ticket rows).
    ''' </summary>
    Public Shared Function DatNumOrd() As Boolean
        ' False, so the ticket rows are not hidden on this account; DatVtaCompact below decides
        ' the bar ticket row separately.
        Return False
    End Function

    ''' <summary>
    ''' Compact sales data entry (the counters screen hides the bar ticket row).
    ''' </summary>
    Public Shared Function DatVtaCompact() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Like every function below, takes no argument and returns False without reading any state, so
    ''' a test on it always takes its False path.
    ''' </summary>
    Public Shared Function AreAllergensEnabled() As Boolean
        Return False
    End Function

    Public Shared Function AreaPAX() As Boolean
        Return False
    End Function

    Public Shared Function AreaPLUS() As Boolean
        Return False
    End Function

    Public Shared Function AreTemplatesEnabled() As Boolean
        Return False
    End Function

    Public Shared Function Clientes_Por_Zona_Facturacion() As Boolean
        Return False
    End Function

    Public Shared Function CombinedPricesEnabled() As Boolean
        Return False
    End Function

    Public Shared Function ControlEdadActivo() As Boolean
        Return False
    End Function

    Public Shared Function DeliveryNotesEnabled() As Boolean
        Return False
    End Function

    Public Shared Function Departamento_Por_Defecto() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The lower-case first letter is kept as declared; VB name lookup ignores case, so callers may
    ''' write it either way.
    ''' </summary>
    Public Shared Function esBarHosteleria() As Boolean
        Return False
    End Function

    Public Shared Function EsBordado() As Boolean
        Return False
    End Function

    Public Shared Function EsBordadoExtendido() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Country checks such as this one and Pais_RepDominicana are both False, so no
    ''' country-specific branch guarded by either is taken.
    ''' </summary>
    Public Shared Function EsCanada() As Boolean
        Return False
    End Function

    Public Shared Function EsEdicionEspecial() As Boolean
        Return False
    End Function

    Public Shared Function EsEmpresaSw() As Boolean
        Return False
    End Function

    Public Shared Function EsHostOrWeb() As Boolean
        Return False
    End Function

    Public Shared Function EsLocalEnGestiones() As Boolean
        Return False
    End Function

    Public Shared Function EsModuloDis() As Boolean
        Return False
    End Function

    Public Shared Function EsModuloLoy() As Boolean
        Return False
    End Function

    Public Shared Function EsModuloLoyalPAN() As Boolean
        Return False
    End Function

    Public Shared Function EsModuloPAN() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Both this and EsModuloPAN answer False, so the professional level is never reported without
    ''' the base module or the other way round; the PEL pair below follows the same pattern.
    ''' </summary>
    Public Shared Function EsModuloPANProfesional() As Boolean
        Return False
    End Function

    Public Shared Function EsModuloPEL() As Boolean
        Return False
    End Function

    Public Shared Function EsModuloPELProfesional() As Boolean
        Return False
    End Function

    Public Shared Function EsModuloRest() As Boolean
        Return False
    End Function

    Public Shared Function EsProyectoECV() As Boolean
        Return False
    End Function

    Public Shared Function EsProyectoProfesional() As Boolean
        Return False
    End Function

    Public Shared Function EsRestauranteConTpvWebHabilitado() As Boolean
        Return False
    End Function

    Public Shared Function EsSoloTablet() As Boolean
        Return False
    End Function

    Public Shared Function EsVersionProfesional() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Every EsVersion_ function answers False, so code that picks a version by testing them in
    ''' turn falls through all of them.
    ''' </summary>
    Public Shared Function EsVersion_Demo() As Boolean
        Return False
    End Function

    Public Shared Function EsVersion_Express() As Boolean
        Return False
    End Function

    Public Shared Function EsVersion_Peluqueria() As Boolean
        Return False
    End Function

    Public Shared Function EsVersion_Pendiente() As Boolean
        Return False
    End Function

    Public Shared Function EsVersion_Reducida() As Boolean
        Return False
    End Function

    Public Shared Function EsVersion_Restaurante() As Boolean
        Return False
    End Function

    Public Shared Function EsVersion_Tienda() As Boolean
        Return False
    End Function

    Public Shared Function ES_CustomerJalsavelnda() As Boolean
        Return False
    End Function

    Public Shared Function ES_CustomerJalsavelnda_Resto() As Boolean
        Return False
    End Function

    Public Shared Function Es_Hotel() As Boolean
        Return False
    End Function

    Public Shared Function Frm_Series() As Boolean
        Return False
    End Function

    Public Shared Function FuncionesConRebajas() As Boolean
        Return False
    End Function

    Public Shared Function GestionStockLineas() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' HasInvoicing, HasManagement and HasRecurringTemplates each answer False; none depends on
    ''' another.
    ''' </summary>
    Public Shared Function HasInvoicing() As Boolean
        Return False
    End Function

    Public Shared Function HasManagement() As Boolean
        Return False
    End Function

    Public Shared Function HasRecurringTemplates() As Boolean
        Return False
    End Function

    Public Shared Function IsAndroidHandheldEnabled() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The Android handheld and Android POS checks are independent of each other and both False.
    ''' </summary>
    Public Shared Function IsAndroidPosEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsBeautyMode() As Boolean
        Return False
    End Function

    Public Shared Function IsCar() As Boolean
        Return False
    End Function

    Public Shared Function IsCha() As Boolean
        Return False
    End Function

    Public Shared Function IsFastFoodMode() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' IsFlag1Set to IsFlag7Set are seven separate constant functions; each must be changed on its
    ''' own, since none reads the others.
    ''' </summary>
    Public Shared Function IsFlag1Set() As Boolean
        Return False
    End Function

    Public Shared Function IsFlag2Set() As Boolean
        Return False
    End Function

    Public Shared Function IsFlag3Set() As Boolean
        Return False
    End Function

    Public Shared Function IsFlag4Set() As Boolean
        Return False
    End Function

    Public Shared Function IsFlag5Set() As Boolean
        Return False
    End Function

    Public Shared Function IsFlag6Set() As Boolean
        Return False
    End Function

    Public Shared Function IsFlag7Set() As Boolean
        Return False
    End Function

    Public Shared Function IsFsb() As Boolean
        Return False
    End Function

    Public Shared Function IsFsc() As Boolean
        Return False
    End Function

    Public Shared Function IsFullLayout() As Boolean
        Return False
    End Function

    Public Shared Function IsFullModeEnabled() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Edition and mode variants with similar names, such as IsHospitalityEdition and
    ''' IsHospitalityMode, are separate functions and both return False.
    ''' </summary>
    Public Shared Function IsHospitalityEdition() As Boolean
        Return False
    End Function

    Public Shared Function IsHospitalityMode() As Boolean
        Return False
    End Function

    Public Shared Function IsManagementBasic() As Boolean
        Return False
    End Function

    Public Shared Function IsManagementLite() As Boolean
        Return False
    End Function

    Public Shared Function IsManagerPlatform() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Answers False just as EsVersion_Reducida does; the two are not linked, so a change to one
    ''' leaves the other False.
    ''' </summary>
    Public Shared Function IsReducedVersion() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' IsRestaurantMode, IsRetailMode, IsFastFoodMode, IsBeautyMode and IsTextileMode all answer
    ''' False, so no mode is reported as active and no two can clash.
    ''' </summary>
    Public Shared Function IsRestaurantMode() As Boolean
        Return False
    End Function

    Public Shared Function IsRetailMode() As Boolean
        Return False
    End Function

    Public Shared Function IsSalesDiscountEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsSimpleLayout() As Boolean
        Return False
    End Function

    Public Shared Function IsSur() As Boolean
        Return False
    End Function

    Public Shared Function IsTextileMode() As Boolean
        Return False
    End Function

    Public Shared Function ModuloTallaYColores() As Boolean
        Return False
    End Function

    Public Shared Function ModuloTarifas() As Boolean
        Return False
    End Function

    Public Shared Function ModuloTratamientos() As Boolean
        Return False
    End Function

    Public Shared Function NuevaDistribucionPie() As Boolean
        Return False
    End Function

    Public Shared Function Pais_RepDominicana() As Boolean
        Return False
    End Function

    Public Shared Function ProportionalPricesEnabled() As Boolean
        Return False
    End Function

    Public Shared Function RecetasModificadas() As Boolean
        Return False
    End Function

    Public Shared Function SeparacionAvanzada() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' SeparacionSimple and SeparacionAvanzada are both False, so neither separation variant is
    ''' selected by these checks.
    ''' </summary>
    Public Shared Function SeparacionSimple() As Boolean
        Return False
    End Function

    Public Shared Function SpecialOptionEnabled() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' TallasYColoresActivas and ModuloTallaYColores are distinct functions that both answer False.
    ''' </summary>
    Public Shared Function TallasYColoresActivas() As Boolean
        Return False
    End Function

    Public Shared Function Usar_Modulo_App_Sinqro() As Boolean
        Return False
    End Function

    Public Shared Function Usar_Modulo_App_Wprdpres() As Boolean
        Return False
    End Function

    Public Shared Function UsaTarifasVenta() As Boolean
        Return False
    End Function

    Public Shared Function UtilizaSoloActualizacionTextos() As Boolean
        Return False
    End Function

    Public Shared Function UtilizaVersion_RENVEREL_WEB() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Separate from EsSoloTablet, which also answers False; a tablet-only check and this version
    ''' check cannot disagree while both are constant.
    ''' </summary>
    Public Shared Function UtilizaVersion_Tablet() As Boolean
        Return False
    End Function

    Public Shared Function VerCamposTrazabilidad() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Constant False, like UtilizaVersion_RENVEREL_WEB and EsHostOrWeb, so no web module is
    ''' reported.
    ''' </summary>
    Public Shared Function zModuloWeb() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The articles' no-commission options (on sales, on invitations) are offered.
    ''' </summary>
    Public Shared Function MostrarNo_Comisionar_Ventas() As Boolean
        ' False, so the no-commission options described above are not offered;
        ' MostrarNo_Comisionar_Invitaciones below answers False on its own.
        Return False
    End Function

    Public Shared Function MostrarNo_Comisionar_Invitaciones() As Boolean
        Return False
    End Function

#End Region

End Class
