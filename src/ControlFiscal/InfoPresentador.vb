''' <summary>
''' Holds the filer's tax ID, up to three VAT regimes and name parts, and all of them are read-only
''' and fixed at construction. It can be built from a ready ParticipanteFiscal, from a raw ID and ID
''' type, or from user configuration. The first two constructors set only the first regime, leave
''' Epigrafe unset and both flags False, and put the whole description into RazonNombre.
''' </summary>
Public Class InfoPresentador

    Public ReadOnly Property TipoPresentador As EnumeracionesFiscales.TipoPresentador

    Public ReadOnly Property IDFiscal As ParticipanteFiscal
    Public ReadOnly Property Descripcion As String

    Public ReadOnly Property RegimenIVA As EnumeracionesFiscales.TipoRegimenIVA
    Public ReadOnly Property RegimenIVA2 As EnumeracionesFiscales.TipoRegimenIVA
    Public ReadOnly Property RegimenIVA3 As EnumeracionesFiscales.TipoRegimenIVA

    'Los usuario lo pueden usar como mejor les convenga. Pueden ser Nombre/Apellido1/Apellido2 o una Razon
    Public ReadOnly Property RazonNombre As String
    Public ReadOnly Property Apellido1 As String
    Public ReadOnly Property Apellido2 As String

    Public ReadOnly Property Epigrafe As String
    Public ReadOnly Property CriterioCobrosYPagos As Boolean
    Public ReadOnly Property IngresoAComputarIRPFDiferenteBaseImpoIVA As Boolean


    Public Sub New(Presentador_IDFiscal As ParticipanteFiscal, Presentador_Descripcion As String, RegimenIVA As EnumeracionesFiscales.TipoRegimenIVA)

        _IDFiscal = Presentador_IDFiscal
        _Descripcion = Presentador_Descripcion

        _RegimenIVA = RegimenIVA
        _RegimenIVA2 = EnumeracionesFiscales.TipoRegimenIVA.T999_NoSeleccionado
        _RegimenIVA3 = EnumeracionesFiscales.TipoRegimenIVA.T999_NoSeleccionado

        ' The filer type is read from the fiscal ID, not passed in separately.
        _TipoPresentador = IDFiscal.TipoPresentador

        _RazonNombre = Presentador_Descripcion
        _Apellido1 = ""
        _Apellido2 = ""

    End Sub

    Public Sub New(ParticipanteFiscalID As String, ParticipanteFiscalTipoID As ParticipanteFiscal.EnumTipoID, Presentador_Descripcion As String, RegimenIVA As EnumeracionesFiscales.TipoRegimenIVA)

        ' 724 is passed as the third argument, as the configuration constructor does.
        _IDFiscal = New ParticipanteFiscal(ParticipanteFiscalID, ParticipanteFiscalTipoID, 724)
        _Descripcion = Presentador_Descripcion

        _RegimenIVA = RegimenIVA
        _RegimenIVA2 = EnumeracionesFiscales.TipoRegimenIVA.T999_NoSeleccionado
        _RegimenIVA3 = EnumeracionesFiscales.TipoRegimenIVA.T999_NoSeleccionado

        _TipoPresentador = IDFiscal.TipoPresentador

        _RazonNombre = Presentador_Descripcion
        _Apellido1 = ""
        _Apellido2 = ""

    End Sub


    Public Sub New(ConfigUsuario As IConfigUsuario)

        _TipoPresentador = ConfigUsuario.TipoPresentador


        ' The ID from configuration is always built as a NIF, whatever the filer type.
        _IDFiscal = New ParticipanteFiscal(ConfigUsuario.NIF, ParticipanteFiscal.EnumTipoID.T01_NIF, 724)

        _RegimenIVA = ConfigUsuario.RegimenIVA
        _RegimenIVA2 = ConfigUsuario.RegimenIVA2
        _RegimenIVA3 = ConfigUsuario.RegimenIVA3

        ' For a legal person, CriterioCobrosYPagos is forced to True and the IRPF flag to False,
        ' whatever the configuration says.
        If ConfigUsuario.TipoPresentador = EnumeracionesFiscales.TipoPresentador.PersonaJuridica Then
            _Descripcion = ConfigUsuario.Razon
            _RazonNombre = ConfigUsuario.Razon
            _Apellido1 = ""
            _Apellido2 = ""
            _Epigrafe = ""
            _CriterioCobrosYPagos = True
            _IngresoAComputarIRPFDiferenteBaseImpoIVA = False
        Else
            ' Example: surnames "A" and "B" with name "C" give "A B C". Trim removes only outer
            ' spaces, so an empty second surname leaves "A  C".
            _Descripcion = String.Format("{0} {1} {2}", ConfigUsuario.Apellido1, ConfigUsuario.Apellido2, ConfigUsuario.Razon).Trim
            _RazonNombre = ConfigUsuario.Razon
            _Apellido1 = ConfigUsuario.Apellido1
            _Apellido2 = ConfigUsuario.Apellido2
            _Epigrafe = ConfigUsuario.Epigrafe
            ' The configuration stores the negated setting, so it is inverted here.
            _CriterioCobrosYPagos = Not ConfigUsuario.NOT_CriterioCobrosYPagos
            _IngresoAComputarIRPFDiferenteBaseImpoIVA = ConfigUsuario.IngresoAComputarIRPFDiferenteBaseImpoIVA
        End If

    End Sub

End Class
