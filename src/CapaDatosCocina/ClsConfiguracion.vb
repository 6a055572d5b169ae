''' <summary>
''' Holds one kitchen-monitor configuration as a header row of monitor settings plus two line
''' tables, dish levels (table 1) and connections (table 2), which the constructor registers with
''' the base maintenance class. The binding overrides keep the public typed fields C, L1 and L2
''' pointing at the current rows. LeerSublineas loads either line table only when asked and makes
''' sure a connection of type 2 exists. Header edits are checked by ValidarCampoCabecera before they
''' are accepted.
''' </summary>
Public Class ClsConfiguracion
    Inherits CapaUtil.zMantenimiento


    Public C As DsConfigCocina.ConfiguracionMonitorRow
    Public L1 As DsConfigCocina.NivelPlatosRow
    Public L2 As DsConfigCocina.ConexionesRow

    Public Property ComportamientoAlReestablecerLinea As EnumComportamientoAlReestablecer
        Get
            ' The enum is kept as a number in the row; CType to an enum does not validate, so a
            ' stored number with no matching member is returned as is.
            Return CType(C.AlReestablecerLinea, EnumComportamientoAlReestablecer)
        End Get
        Set(value As EnumComportamientoAlReestablecer)
            C.AlReestablecerLinea = value
        End Set
    End Property

    ''' <summary>
    ''' Plain auto-property kept on this object only; it is not read from or written to the
    ''' configuration row.
    ''' </summary>
    Public Property TipoLineaComanda As TipoAlturaLinea

    Public Sub New()
        MyBase.New(0)

        EnlaceCabecera(New DsConfigCocina.ConfiguracionMonitorDataTable)
        ' Table numbers 1 and 2 must stay in step with EnlaceTipadoLineas and the Lin(1)/Lin(2)
        ' calls in LeerSublineas.
        EnlaceLineas(1, New DsConfigCocina.NivelPlatosDataTable)
        EnlaceLineas(2, New DsConfigCocina.ConexionesDataTable)


    End Sub


    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As System.Data.DataRow)
        ' Implicit narrowing from DataRow to the typed row; a row of any other type throws
        ' InvalidCastException.
        C = dr
    End Sub

    Protected Overrides Sub EnlaceTipadoLineas(ByVal nTabla As Integer, ByRef dr As System.Data.DataRow)
        ' Any table number other than 1 or 2 binds nothing.
        If nTabla = 1 Then L1 = dr
        If nTabla = 2 Then L2 = dr
    End Sub

    Protected Overrides Sub ValoresInicialesCabecera(ByRef dr As System.Data.DataRow)
        Dim fila As DsConfigCocina.ConfiguracionMonitorRow = dr
        fila.ColorFondoComanda = CapaUtil.zClsAplicacionTpv.COLOROLE_FONDO_COMANDA_EN_PROCESO
        fila.ColorFondoResumen = CapaUtil.zClsAplicacionTpv.COLOROLE_FONDO_COMANDA_PASADA
        MyBase.ValoresInicialesCabecera(dr)
    End Sub

    Protected Overrides Sub ValoresInicialesLineas(ByVal nTabla As Integer, ByRef dr As System.Data.DataRow)
    End Sub

    Public Sub LeerSublineas(LeerNivelesPlatosconfig As Boolean, leerConexiones As Boolean)
        If LeerNivelesPlatosconfig Then
            Dim adap As New CapaUtil.zTableAdapter
            ' Loads all columns of NivelPlatos into line table 1.
            adap.Fill(Lin(1), "*", "NivelPlatos", "", "", False, True)
            adap.Dispose()
        End If

        If leerConexiones Then
            Dim adap2 As New CapaUtil.zTableAdapter
            adap2.Fill(Lin(2), "*", "Conexiones", "", "", False, True)
            adap2.Dispose()

            ' Once connections are loaded, a type-2 connection is added in memory when none
            ' exists; it is not saved here.
            If Lin(2).Select(String.Format("TipoConexion = {0}", 2)).Length = 0 Then
                ' New code is one above the highest existing Codigo, e.g. codes 1, 3 and 7 give 8.
                Dim nuNuevoCodConexion As Integer = CapaUtil.zDatos.MaxDecimalDeColumna(Lin(2), "Codigo") + 1
                CType(Lin(2), DsConfigCocina.ConexionesDataTable).AddConexionesRow(nuNuevoCodConexion, 2, "", "#Monitor de entregas#", 9016, False)
            End If

        End If


    End Sub

    Protected Overrides Sub ValidarCampoCabecera(ByRef dc As DataColumn, ByRef dr As DataRow, ByRef ValorPropuesto As Object, ByRef cadError As String)
        If dc.ColumnName = "NumColumnasEnPantalla" Then
            Dim N = CInt(ValorPropuesto)
            ' Inclusive range: 2 and 20 pass, 1 or 21 set the error text; CInt throws on a
            ' non-numeric value.
            If N < 2 OrElse N > 20 Then
                cadError = "El número de columnas en pantalla tiene que estar entre 2 y 20"
            End If
        End If
        If dc.ColumnName = "NumFilasEnPantalla" Then
            Dim N = CInt(ValorPropuesto)
            ' Inclusive range 1 to 9, so 0 or 10 is rejected.
            If N < 1 OrElse N > 9 Then
                cadError = "El número de filas en pantalla tiene que estar entre 1 y 9"
            End If
        End If

    End Sub



End Class
