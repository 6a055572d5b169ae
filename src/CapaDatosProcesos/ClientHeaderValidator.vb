' Validates the header fields of a client document as each column is edited, and fills or clears
' the dependent fields. When the client changes, it raises PasarAPOT to collect four flags and
' passes them to Guardar, or else calls ActualizarDocumento. It then records CodCltAnt and
' TarifaAnt, which later edits compare against to detect a change. Choosing a Delegacion copies
' that branch's contact data from ds.Lin(3) into PedCabReg, or falls back to the client's own
' data. Representative, price list, payment form and carrier codes are each looked up through a
' Leer call, and a failed lookup calls ActivaError.
Imports CapaDatos
Imports CapaUtil.Expresiones.Parametro
Imports CapaUtil.Expresiones.MiFuncion
Imports CapaUtil.Expresiones
Imports Traducs.Traducs

Partial Public Class ClientHeaderValidator
    Inherits CapaUtil.zMantenimiento
    Implements IPrintableDesign

    Protected Overrides Sub ValidarCampoCabecera(ByRef Columna As DataColumn, ByRef FilaAcum As DataRow, ByRef valor As Object, ByRef Error_Text As String)
        If Columna.ColumnName = "Codigo_Cliente" Then
            If ExisteCliente(PedCabReg.Codigo_Cliente) Then
                ' A client with Recargo_Equiv is rejected when the company's sale prices include
                ' tax. The message is filled in with the short tax name.
                If ds.Registro.Recargo_Equiv AndAlso Empresa.Iva_Incluidor_Venta Then
                    Error_Text = String.Format(Traduc(5913), AppState.GeneralParams.Nombre_Impuesto_Corto)
                Else
                    ' A CodCltAnt of zero means no client has been recorded yet. For example, a
                    ' CodCltAnt of 0 goes to ActualizarDocumento, while a change from 12 to 15
                    ' goes to Guardar.
                    If PedCabReg.Codigo_Cliente <> CodCltAnt AndAlso CodCltAnt <> 0 Then 'No existe documento anterior con el mismo cliente
                        Dim ErrorVal As String
                        Dim Cambio1 As Boolean
                        Dim Cambio2 As Boolean
                        Dim Cambio3 As Boolean
                        Dim Cambio4 As Boolean
                        ErrorVal = ""
                        ' The handlers set the four ByRef flags that Guardar receives. A nonempty
                        ' result exits before CodCltAnt is updated, so the same change is detected
                        ' again on the next validation.
                        RaiseEvent PasarAPOT(Cambio1, Cambio2, Cambio3, Cambio4)
                        ErrorVal = Guardar(Cambio1, Cambio2, Cambio3, Cambio4)
                        If ErrorVal <> "" Then
                            Error_Text = ErrorVal
                            Exit Sub
                        End If
                    Else
                        ActualizarDocumento(True, True, True, True)    'De esta forma, si la tarifa del cliente está a cero, este paso sobrara
                    End If
                    ' The previous values are taken from ds.Registro, not from PedCabReg.
                    CodCltAnt = ds.Registro.Codigo
                    TarifaAnt = ds.Registro.Tarifa_Cliente
                    RaiseEvent CambiadoCliente(ds.Registro.Observaciones)
                End If
            Else
                Error_Text = Traduc(5907)
            End If
        End If
        If Columna.ColumnName = "Delegacion" Then
            Dim existe As Boolean = False
            ' The filter is built by concatenating the numeric Delegacion. Each matching row
            ' overwrites the fields, so with several matches the last one wins. The mobile number
            ' is blanked in this loop.
            For Each dr As DsClientes.Clientes_DelegacionesRow In ds.Lin(3).Select("Delegacion = " & PedCabReg.Delegacion)
                existe = True
                PedCabReg.Nombre_Delegacion = dr.Nombre
                PedCabReg.Direccion1_Delegacion = dr.Direccion1
                PedCabReg.Direccion2_Delegacion = dr.Direccion2
                PedCabReg.CP_Delegacion = dr.Codigo_Postal
                PedCabReg.Poblacion_Delegacion = dr.Poblacion
                PedCabReg.Provincia_Delegacion = dr.Provincia
                PedCabReg.EMail_Delegacion = dr.E_Mail
                PedCabReg.Telefono1_Delegacion = dr.Telefono1
                PedCabReg.Telefono2_Delegacion = dr.Telefono2
                PedCabReg.TelefonoMovil_Delegacion = ""
                PedCabReg.Fax_Delegacion = dr.Fax
                PedCabReg.Agencia_Transporte = dr.Codigo_Agencia
            Next
            If Not existe Then
                ' A positive code with no matching branch is an error and blanks the branch
                ' fields, but leaves Agencia_Transporte unchanged. Zero or a negative code means
                ' no branch, so the client's own address and carrier fill the fields under "SIN
                ' ASIGNAR".
                If PedCabReg.Delegacion > 0 Then
                    Error_Text = Traduc(5908)
                    PedCabReg.Nombre_Delegacion = ""
                    PedCabReg.Direccion1_Delegacion = ""
                    PedCabReg.Direccion2_Delegacion = ""
                    PedCabReg.CP_Delegacion = ""
                    PedCabReg.Poblacion_Delegacion = ""
                    PedCabReg.Provincia_Delegacion = ""
                    PedCabReg.EMail_Delegacion = ""
                    PedCabReg.Telefono1_Delegacion = ""
                    PedCabReg.Telefono2_Delegacion = ""
                    PedCabReg.TelefonoMovil_Delegacion = ""
                    PedCabReg.Fax_Delegacion = ""
                Else
                    PedCabReg.Nombre_Delegacion = "SIN ASIGNAR"
                    PedCabReg.Direccion1_Delegacion = ds.Registro.Direccion
                    PedCabReg.Direccion2_Delegacion = ds.Registro.Direccion2
                    PedCabReg.CP_Delegacion = ds.Registro.Codigo_Postal
                    PedCabReg.Poblacion_Delegacion = ds.Registro.Poblacion
                    PedCabReg.Provincia_Delegacion = ds.Registro.Provincia
                    PedCabReg.EMail_Delegacion = ds.Registro.E_Mail
                    PedCabReg.Agencia_Transporte = ds.Registro.Codigo_Agencia_Transporte
                    PedCabReg.Telefono1_Delegacion = ds.Registro.Tel_Fijo
                    PedCabReg.Telefono2_Delegacion = ds.Registro.Telefono2
                    PedCabReg.TelefonoMovil_Delegacion = ds.Registro.Tel_Movil
                    PedCabReg.Fax_Delegacion = ds.Registro.Fax
                End If
            End If
        End If
        If PuedoValidar(PedCabReg, Columna, Traduc(5910), "Representante", "Codigo_Cliente") Then
            If Not (New CommissionCalculator(False, False)).Leer(PedCabReg.Representante) Then ActivaError("")
        End If
        ' Respuesta is set by the PreguntarActualizarPTVPlantilla handler.
        Dim Respuesta As Boolean
        If PuedoValidar(PedCabReg, Columna, Traduc(5847), "Tarifa_Venta", "Codigo_Cliente") Then
            If Not (New PriceList).Leer(PedCabReg.Tarifa_Venta) Then
                ActivaError("")
            ElseIf PedCabReg.Tarifa_Venta <> TarifaAnt AndAlso TarifaAnt <> 0 Then
                Dim ErrorVal As String
                ErrorVal = ""
                RaiseEvent PreguntarActualizarPTVPlantilla(Respuesta)
                If Respuesta Then
                    ' MostrandoPregActPTV is true only while Guardar runs. Only the fourth flag is
                    ' passed as True.
                    MostrandoPregActPTV = True
                    ErrorVal = Guardar(False, False, False, True)
                    MostrandoPregActPTV = False
                Else
                    ErrorVal = ""
                End If
                If ErrorVal <> "" Then
                    Error_Text = ErrorVal
                    Exit Sub
                End If
            End If
            ' This runs even after a failed Leer. It is skipped only when Guardar returned an
            ' error.
            TarifaAnt = PedCabReg.Tarifa_Venta
        End If
        If PuedoValidar(PedCabReg, Columna, Traduc(4542), "Forma_Pago", "Codigo_Cliente") Then
            If Not (New PaymentFormNames).Leer(PedCabReg.Forma_Pago) Then ActivaError("")
        End If
        If PuedoValidar(PedCabReg, Columna, Traduc(5911), "Agencia_Transporte", "Codigo_Cliente") Then
            ' A carrier code of zero or less means no carrier, so the lookup is skipped.
            If PedCabReg.Agencia_Transporte > 0 Then
                If Not (New Carrier).Leer(PedCabReg.Agencia_Transporte) Then ActivaError("")
            End If
        End If
    End Sub
End Class
