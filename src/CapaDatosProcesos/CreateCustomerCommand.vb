' Validates a customer sent over the socket and either creates it or overwrites an existing one in
' Clientes. EjecutarProceso works in a fixed order: settle the code, generating the next one when
' zero; check the names; trim text to column widths; check the discount; check or zero the five
' reference codes; then take an edit lock and write the row through CustomerMaintenance. Every
' failure appends one coded, translated message to the output's ErrorMessage and returns at once,
' so later checks never run and nothing is saved. Success leaves ErrorMessage untouched.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaUtil
Imports CapaDatos
Imports CapaDatos_Gestion

''' <summary>
''' Crea o modifica un cliente
''' </summary>
Public Class CreateCustomerCommand
    Inherits BdpSocketCommand(Of wsInputCreateCustomer, wsOutputCreateCustomer)

    ''' <summary>
    ''' Command identifier, read from the shared string table like every other command's.
    ''' </summary>
    Public Overrides ReadOnly Property sID As String
        Get
            Return StringTable.GetValue(Of String)(-1793896105)
        End Get
    End Property

    ''' <summary>
    ''' Works on the input object itself: the truncations and zeroings below change oEntrada's
    ''' fields before they are copied into the customer row.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(oEntrada As wsInputCreateCustomer, oSalida As wsOutputCreateCustomer, ausEmisor As CapaUtil.IBdpSocketSessionInfo)
        Dim DtCli As New zTableAdapter
        DtCli.MostrarMensajesError = False
        ' DtCli2 is only a second reference to the same adapter, so the MostrarMensajesError
        ' setting made just above applies to every Fill call in this method.
        Dim DtCli2 As zTableAdapter = DtCli
        Dim tabla As String
        Dim Campos As String
        Dim sWhere As String

        'Leer y comprobar cliente
        Dim Dt_cliRow As New DsClientes.ClientesDataTable
        Dim sError As String = ""
        Dim nCodigoCliente As Long
        ' oRsClientes is used both to find the highest existing code and to read, fill, validate
        ' and save the customer row.
        Dim oRsClientes As New CustomerMaintenance(False, False, False, False, False)
        Dim FormasPago As New DsFormasDePago.FormasDePagoDataTable
        Dim Rep As New DsRepresentantes.RepresentantesDataTable
        Dim Zonas As New DsZonas.ZonasDataTable
        Dim Iva As New DsIva.IvaDataTable
        Dim Tarifa As New DsTarifas.TarifasDataTable

        'Check 1-0
        If oEntrada.Code < 0 Then
            ' A negative code ends the command here with the invalid-code error; zero asks for a
            ' generated code and any positive code is used as given.
            ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerInvalidCode, String.Format(Traducs.Traducs.Traduc(19639), oEntrada.Code))
            Return
        End If
        nCodigoCliente = oEntrada.Code
        If oEntrada.Code = 0 Then
            ' For code 0, this reads the last row ordered by Codigo and adds one, so a highest
            ' code of 1500 gives 1501; an empty table gives 1.
            oRsClientes.LeerNavegacion(zTableAdapter.CmdNaveg.Ultimo, "Codigo", "")
            If oRsClientes.HayDatos() Then
                nCodigoCliente = Convert.ToInt64(oRsClientes.CustomerRow.Codigo) + 1
            Else
                nCodigoCliente = 1
            End If

            ' Generated codes stop at 999999: if the highest existing code is already 999999, the
            ' next one would be 1000000 and the request fails.
            If nCodigoCliente > 999999 Then
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerCodeLimit, String.Format(Traducs.Traducs.Traduc(19640)))
                Return
            End If

        Else
            'Check Overwrite
            If oEntrada.Overwrite = False AndAlso oRsClientes.Leer(nCodigoCliente) = True Then
                ' A positive code that already exists is refused here only when Overwrite is
                ' False, since AndAlso skips the read otherwise; with Overwrite True the row is
                ' loaded and replaced further down.
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerAlreadyExists, String.Format(Traducs.Traducs.Traduc(19641), oEntrada.Code))
                Return
            End If
        End If

        'Check 2
        If oEntrada.FiscalName = "" Then
            ' Both names are mandatory; an empty fiscal name is refused before the commercial name
            ' is looked at.
            ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerFiscalNameEmpty, Traducs.Traducs.Traduc(19642))
            Return
        End If
        ' Names longer than 40 characters are cut, not refused, so a 45-character name keeps its
        ' first 40.
        If oEntrada.FiscalName.Length > 40 Then
            oEntrada.FiscalName = oEntrada.FiscalName.Substring(0, 40)
        End If

        If oEntrada.CommercialName = "" Then
            ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerCommercialNameEmpty, Traducs.Traducs.Traduc(19643))
            Return
        End If
        If oEntrada.CommercialName.Length > 40 Then
            oEntrada.CommercialName = oEntrada.CommercialName.Substring(0, 40)
        End If


        ' The other text fields are silently truncated to fixed widths: 40 for address, town and
        ' province, 10 for post code, 15 for both phones and the FIN, and 60 for e-mail.
        If oEntrada.Address.Length > 40 Then oEntrada.Address = oEntrada.Address.Substring(0, 40)
        If oEntrada.PostCode.Length > 10 Then oEntrada.PostCode = oEntrada.PostCode.Substring(0, 10)
        If oEntrada.Town.Length > 40 Then oEntrada.Town = oEntrada.Town.Substring(0, 40)
        If oEntrada.Province.Length > 40 Then oEntrada.Province = oEntrada.Province.Substring(0, 40)
        If oEntrada.LandLine.Length > 15 Then oEntrada.LandLine = oEntrada.LandLine.Substring(0, 15)
        If oEntrada.MobilePhone.Length > 15 Then oEntrada.MobilePhone = oEntrada.MobilePhone.Substring(0, 15)
        If oEntrada.FIN.Length > 15 Then oEntrada.FIN = oEntrada.FIN.Substring(0, 15)
        If oEntrada.Email.Length > 60 Then oEntrada.Email = oEntrada.Email.Substring(0, 60)

        ' The range check applies to the value converted by zDecimales.FPorcentaje, while the row
        ' later receives the original PerDiscount.
        Dim Descuento As Decimal = zDecimales.FPorcentaje(oEntrada.PerDiscount)

        ' A converted value of 100 or -1 is refused; 0 and 99.99 pass.
        If Descuento < 0 OrElse Descuento > 99.99 Then
            ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerInvalidDiscount, String.Format(Traducs.Traducs.Traduc(19644), oEntrada.PerDiscount))
            Return
        End If

        ' When AppConfiguration.abnm() is False, the five reference codes are forced to 0 and none
        ' of their tables is read; otherwise each code must be in range and present in its table,
        ' checked in this order.
        If Not AppConfiguration.abnm() Then
            oEntrada.PaymentMode = 0
            oEntrada.Representative = 0
            oEntrada.AreaCode = 0
            oEntrada.TAVCode = 0
            oEntrada.RateCode = 0
        Else
            'Check 3       --------------------------------------------------------------------
            If oEntrada.PaymentMode <= 0 OrElse oEntrada.PaymentMode > 99 Then
                ' The payment mode must be from 1 to 99 and must exist in FormasDePago.
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerInvalidPaymentMode, String.Format(Traducs.Traducs.Traduc(19645), oEntrada.PaymentMode))
                Return
            End If
            ' Each lookup fills its own data table, filtered on Codigo; an empty result means the
            ' code is unknown.
            Campos = "*"
            tabla = "FormasDePago"
            sWhere = "Codigo=" & oEntrada.PaymentMode
            DtCli2.Fill(FormasPago, Campos, tabla, sWhere, "", False, True, "")
            If FormasPago.Rows.Count <= 0 Then
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerPaymentModeNotFound, String.Format(Traducs.Traducs.Traduc(19646), oEntrada.PaymentMode))
                Return
            End If

            'Check 4       ---------------------------------------------------------------------
            If oEntrada.Representative <= 0 OrElse oEntrada.Representative > 9999 Then
                ' The representative must be from 1 to 9999 and must exist in Representantes.
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerPaymentModeNotFound, String.Format(Traducs.Traducs.Traduc(19647), oEntrada.Representative))
                Return
            End If

            Campos = "*"
            tabla = "Representantes"
            sWhere = "Codigo=" & oEntrada.Representative
            DtCli2.Fill(Rep, Campos, tabla, sWhere, "", False, True, "")
            If Rep.Rows.Count <= 0 Then
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerRepresentativeNotFound, String.Format(Traducs.Traducs.Traduc(19648), oEntrada.Representative))
                Return
            End If

            'Check 5       ----------------------------------------------------------------------
            If oEntrada.AreaCode <= 0 OrElse oEntrada.AreaCode > 999 Then
                ' The area code must be from 1 to 999 and must exist in Zonas.
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerInvalidArea, String.Format(Traducs.Traducs.Traduc(19649), oEntrada.AreaCode))
                Return
            End If

            Campos = "*"
            tabla = "Zonas"
            sWhere = "Codigo=" & oEntrada.AreaCode
            DtCli2.Fill(Zonas, Campos, tabla, sWhere, "", False, True, "")
            If Zonas.Rows.Count <= 0 Then
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerAreaNotFound, String.Format(Traducs.Traducs.Traduc(19650), oEntrada.AreaCode))
                Return
            End If

            'Check 6       -----------------------------------------------------------------------
            If oEntrada.TAVCode <= 0 OrElse oEntrada.TAVCode > 99 Then
                ' The VAT code must be from 1 to 99 and must exist in Iva.
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerInvalidVatCode, String.Format(Traducs.Traducs.Traduc(19651), oEntrada.TAVCode))
                Return
            End If


            Campos = "*"
            tabla = "Iva"
            sWhere = "Codigo=" & oEntrada.TAVCode
            DtCli2.Fill(Iva, Campos, tabla, sWhere, "", False, True, "")
            If Iva.Rows.Count <= 0 Then
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerVatCodeNotFound, String.Format(Traducs.Traducs.Traduc(19652), oEntrada.TAVCode))
                Return
            End If

            'Check 7       ------------------------------------------------------------------------
            If oEntrada.RateCode <= 0 OrElse oEntrada.RateCode > 99 Then
                ' The rate code must be from 1 to 99 and must exist in Tarifas; this is the last
                ' check before the lock is taken.
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerInvalidRate, String.Format(Traducs.Traducs.Traduc(19653), oEntrada.RateCode))
                Return
            End If

            Campos = "*"
            tabla = "Tarifas"
            sWhere = "Codigo=" & oEntrada.RateCode
            DtCli2.Fill(Tarifa, Campos, tabla, sWhere, "", False, True, "")
            If Tarifa.Rows.Count <= 0 Then
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerRateNotFound, String.Format(Traducs.Traducs.Traduc(19654), oEntrada.RateCode))
                Return
            End If
        End If
        Dim oCli As New CustomerMaintenance(False, False, False, False, False)

        'Leer cliente

        Campos = "*"
        ' The lock and the read below both target Clientes at the final code, whether it was
        ' generated or given.
        tabla = "Clientes"
        sWhere = "Codigo=" & nCodigoCliente

        ' The edit lock covers the rest of the method; Using disposes it on every exit, including
        ' the Returns inside the block.
        Using bloqueo As New zClsBloqueo(zClsBloqueo.TBlo.Edicion)
            ' If the lock cannot be taken, the command fails with the locked error and writes
            ' nothing.
            If Not bloqueo.BloquearEdicion(tabla, New Object() {nCodigoCliente}) Then
                ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerLocked, String.Format(Traducs.Traducs.Traduc(16270), nCodigoCliente, tabla.ToUpper))
                Return
            End If

            ' Reading the row again under the lock decides between overwrite and insert. The
            ' earlier existence check ran without the lock and is skipped for generated codes.
            DtCli2.Fill(Dt_cliRow, Campos, tabla, sWhere, "", False, True, "")
            If Dt_cliRow.Rows.Count > 0 Then
                'Cliente existente, validaciones y grabar
                If oEntrada.Overwrite = True Then
                    ' Loads the existing customer into oRsClientes, so the assignments below
                    ' replace its stored fields.
                    oRsClientes.Leer(nCodigoCliente)


                    oRsClientes.CustomerRow.Nombre_Fiscal = oEntrada.FiscalName
                    ' The long fiscal name is always cleared.
                    oRsClientes.CustomerRow.Nombre_Fiscal_Largo = ""
                    oRsClientes.CustomerRow.Nombre_Comercial = oEntrada.CommercialName
                    oRsClientes.CustomerRow.Direccion = oEntrada.Address
                    oRsClientes.CustomerRow.Codigo_Postal = oEntrada.PostCode
                    oRsClientes.CustomerRow.Poblacion = oEntrada.Town
                    oRsClientes.CustomerRow.Provincia = oEntrada.Province
                    oRsClientes.CustomerRow.Tel_Fijo = oEntrada.LandLine
                    oRsClientes.CustomerRow.Tel_Movil = oEntrada.MobilePhone
                    ' A FIN type of 0 is stored as 1; any other value is stored as given.
                    If oEntrada.FINType = 0 Then
                        oRsClientes.CustomerRow.TipoDocumento_Cliente = 1
                    Else
                        oRsClientes.CustomerRow.TipoDocumento_Cliente = oEntrada.FINType
                    End If
                    oRsClientes.CustomerRow.CodigoPaisResidencia_Cliente = oEntrada.CountryCode
                    oRsClientes.CustomerRow.Nif = oEntrada.FIN
                    oRsClientes.CustomerRow.E_Mail = oEntrada.Email
                    oRsClientes.CustomerRow.Descuento = oEntrada.PerDiscount
                    oRsClientes.CustomerRow.Forma_Pago = oEntrada.PaymentMode
                    oRsClientes.CustomerRow.Representante = oEntrada.Representative
                    oRsClientes.CustomerRow.Zona = oEntrada.AreaCode

                    oRsClientes.CustomerRow.Codigo_Iva = oEntrada.TAVCode
                    oRsClientes.CustomerRow.Tarifa_Cliente = oEntrada.RateCode
                    ' The price type is always set to 1, both for overwrites and for new
                    ' customers.
                    oRsClientes.CustomerRow.Tipo_Precio = 1

                    'Grabar
                    sError = oRsClientes.ListaErroresValidacion()
                    ' Validation runs on the filled row before saving. Its error list is
                    ' upper-cased into the message, and nothing is written when the list is not
                    ' empty.
                    If sError.Length > 0 Then
                        ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerValidationErrors, String.Format(Traducs.Traducs.Traduc(16271), sError.ToUpper))
                        Return
                    Else
                        ' If Grabar returns False, the command ends with the save-failed error for
                        ' this code.
                        If Not oRsClientes.Grabar(False, True, True, True) Then
                            ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerSaveFailed, String.Format(Traducs.Traducs.Traduc(19655), nCodigoCliente))
                            Return
                        End If
                    End If
                Else
                    ' An existing row with Overwrite False is refused here. This also catches a
                    ' generated code that matches an existing row once the lock is held.
                    ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerOverwriteNotAllowed, String.Format(Traducs.Traducs.Traduc(19656), nCodigoCliente))
                    Return
                End If
            Else
                'Cliente nuevo, validar y grabar
                oRsClientes.Nuevo(nCodigoCliente)

                ' Nuevo has just prepared a row for nCodigoCliente; the fields are copied exactly
                ' as in the overwrite branch.
                oRsClientes.CustomerRow.Nombre_Fiscal = oEntrada.FiscalName
                oRsClientes.CustomerRow.Nombre_Fiscal_Largo = ""
                oRsClientes.CustomerRow.Nombre_Comercial = oEntrada.CommercialName
                oRsClientes.CustomerRow.Direccion = oEntrada.Address
                oRsClientes.CustomerRow.Codigo_Postal = oEntrada.PostCode
                oRsClientes.CustomerRow.Poblacion = oEntrada.Town
                oRsClientes.CustomerRow.Provincia = oEntrada.Province
                oRsClientes.CustomerRow.Tel_Fijo = oEntrada.LandLine
                oRsClientes.CustomerRow.Tel_Movil = oEntrada.MobilePhone

                ' Same FIN-type rule as the overwrite branch: 0 becomes 1.
                If oEntrada.FINType = 0 Then
                    oRsClientes.CustomerRow.TipoDocumento_Cliente = 1
                Else
                    oRsClientes.CustomerRow.TipoDocumento_Cliente = oEntrada.FINType
                End If
                oRsClientes.CustomerRow.CodigoPaisResidencia_Cliente = oEntrada.CountryCode
                oRsClientes.CustomerRow.Nif = oEntrada.FIN
                oRsClientes.CustomerRow.E_Mail = oEntrada.Email
                oRsClientes.CustomerRow.Descuento = oEntrada.PerDiscount
                oRsClientes.CustomerRow.Forma_Pago = oEntrada.PaymentMode
                oRsClientes.CustomerRow.Representante = oEntrada.Representative
                oRsClientes.CustomerRow.Zona = oEntrada.AreaCode

                oRsClientes.CustomerRow.Codigo_Iva = oEntrada.TAVCode
                oRsClientes.CustomerRow.Tarifa_Cliente = oEntrada.RateCode
                oRsClientes.CustomerRow.Tipo_Precio = 1

                'Grabar
                oRsClientes.RellenaNulosCabecera()

                ' Only the new-customer path calls RellenaNulosCabecera before validating. After
                ' that, validation and saving follow the same rules as the overwrite branch, but
                ' report their own error codes.
                sError = oRsClientes.ListaErroresValidacion()
                If sError.Length > 0 Then
                    ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerNewValidationErrors, String.Format(Traducs.Traducs.Traduc(16271), sError.ToUpper))
                    Return
                Else
                    If Not oRsClientes.Grabar(False, True, True, True) Then
                        ErrorMessages.AddError(oSalida.ErrorMessage, ErrorMessages.ErrorCode.CreateCustomerNewSaveFailed, String.Format(Traducs.Traducs.Traduc(19655), nCodigoCliente))
                        Return
                    End If
                End If
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Builds an output that carries only the given error text.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputCreateCustomer
        Return New wsOutputCreateCustomer With {.ErrorMessage = sError}
    End Function

    ''' <summary>
    ''' There is nothing to release.
    ''' </summary>
    Public Overrides Sub onDispose()
    End Sub

End Class
