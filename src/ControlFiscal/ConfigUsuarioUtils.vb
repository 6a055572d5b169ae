Public Module ConfigUsuarioUtils

    ''' <summary>
    ''' Verifica si existe una configuración de un terminal determinado por su código de terminal
    ''' </summary>
    ''' <param name="Config">El objeto de configuración</param>
    ''' <param name="Terminal">El código de terminal a comprobar</param>
    ''' <returns>True si existe ya en la configuración; False si no existe</returns>
    ''' <remarks></remarks>
    Public Function ConfigTerminalYaExiste(ByVal Config As IConfigUsuario, ByVal Terminal As Integer) As Boolean

        ' A missing configuration or a missing terminal list both count as "not present" and are
        ' not treated as errors.
        If Config Is Nothing Then Return False
        If Config.ListaConfigTERMINAL Is Nothing Then Return False

        ' The first terminal with a matching code is enough. Duplicate codes in the list are
        ' neither detected nor rejected.
        For Each T In Config.ListaConfigTERMINAL
            If (T.CodigoTERM = Terminal) Then Return True
        Next

        Return False

    End Function

    ''' <summary>
    ''' Sincronizar elementos del IVA que llegan de forma externa
    ''' </summary>
    ''' <param name="Config">El objeto de configuración</param>
    ''' <param name="CodigoIVA">El código de IVA a actualizar</param>
    ''' <param name="PorcentajeIVA">El porcentaje de IVA</param>
    ''' <param name="PorcentajeRE">El porcentaje de Recargo de Equivalencia</param>
    ''' <returns>True si se ha creado la configuración; False si ya existe</returns>
    Public Function SincronizaConIvaExterno(ByVal Config As IConfigUsuario, ByVal CodigoIVA As Integer, ByVal PorcentajeIVA As Decimal, ByVal PorcentajeRE As Decimal) As Boolean

        If (Config Is Nothing) Then Return False
        ' A missing list is created here, so with a non-null configuration the code always ends up
        ' stored.
        If (Config.ListaConfigIVA Is Nothing) Then Config.ListaConfigIVA = New List(Of ControlFiscal.InfoConfiguracionIVA)

        Dim CIVA As InfoConfiguracionIVA
        For Each CIVA In Config.ListaConfigIVA
            ' For an existing code only the VAT percentage is replaced. PorcentajeRE and the
            ' exemption type are kept, except for the correction below.
            If CIVA.CodigoIVA = CodigoIVA Then
                CIVA.PorcentajeIVA = PorcentajeIVA
                ControlaIncoherenciasExencion(CIVA)
                Return False
            End If
        Next

        ' A new code always starts as a non-exempt operation without reverse charge.
        CIVA = New InfoConfiguracionIVA(CodigoIVA, PorcentajeIVA, EnumeracionesFiscales.TipoOperacionIVA.T00_NoExentaSinInversionSujetoPasivo, PorcentajeRE)
        ControlaIncoherenciasExencion(CIVA)
        Config.ListaConfigIVA.Add(CIVA)
        Return True
    End Function

    Private Sub ControlaIncoherenciasExencion(ByVal CI As InfoConfiguracionIVA)
        'ESTO NO DEBERÍA OCURRIR
        If (CI.PorcentajeIVA <> 0) Then
            ' Only a non-zero percentage is checked, so a zero rate keeps whatever exemption type
            ' it already had.
            If (EnumeracionesFiscales.ModoDeIVA(CI.ExencionTipo) <> EnumeracionesFiscales.ModoOperacionIVA.SujetaNoExenta) Then
                'Hay algo de exención incompatible con un porcentaje de IVA, así que se deja la exención como aplica IVA
                CI.ExencionTipo = EnumeracionesFiscales.TipoOperacionIVA.T00_NoExentaSinInversionSujetoPasivo
                CI.ExencionDescrip = EnumeracionesFiscales.Descripcion_OperacionIVA(CI.ExencionTipo)
            End If
        End If

        'OJO: con el Recargo de Equivalencia es más complicado, así que no asumimos nada
    End Sub

End Module
