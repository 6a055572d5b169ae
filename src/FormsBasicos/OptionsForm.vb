' Registers the options form's controls and its editable DataGrid with a caller-supplied
' CapaUtil.zClsFoco object. The single method first makes sure band 0 of DataGrid has a
' Descripcion column. It then builds one restriction object that describes a search-button column
' over the Terminales table. Next it passes every form control to Foco.Add in one fixed sequence,
' and ends by registering the grid and four of its columns. The method only adds to Foco and never
' reads it back, so Foco receives entries in exactly the order written here.
Partial Public Class OptionsForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Foco belongs to the caller and is not checked, so passing Nothing raises a
    ''' NullReferenceException at the first Add call, after the grid column has already been added.
    ''' </summary>
    Private Sub ConfigureGridAndPermissions(ByVal Foco As CapaUtil.zClsFoco)
        ' The existence check means a repeated call adds no second Descripcion column. The column
        ' must exist because the grid registration below and the restriction's destination both
        ' refer to it.
        If DataGrid.DisplayLayout.Bands(0).Columns.Exists("Descripcion") = False Then
            DataGrid.DisplayLayout.Bands(0).Columns.Add("Descripcion")
        End If

        ' This restriction object is created once and used only by the Terminal column
        ' registration near the end. Its type is set through the constructor and its
        ' ColumnaBotonBusqueda flag is also switched on.
        Dim cRes As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        cRes.ColumnaBotonBusqueda = True
        ' SQL_Columnas is a single comma-separated string with no spaces, naming the same two
        ' columns that the GridInfo settings below use.
        cRes.SQL_Tabla = "Terminales"
        cRes.SQL_Columnas = "Codigo,Descripcion"

        ' GridInfo names the same Terminales table as the SQL settings. Codigo is the search
        ' column, and Descripcion is both the shown value and the destination grid column.
        cRes.GridInfo_Tabla = "Terminales"
        cRes.GridInfo_Buscar = "Codigo"
        cRes.GridInfo_Mostrar = "Descripcion"
        cRes.GridInfo_ColumnaDestino = "Descripcion"

        ' Registration order starts here. Each Add call appends one control, so inserting or
        ' moving a line changes where that control sits in Foco's sequence.
        Foco.Add(Me.Codigo)
        Foco.Add(Me.Nombre)

        Foco.Add(Me.Direccion)
        Foco.Add(Me.Codigo_Postal)
        Foco.Add(Me.Poblacion)
        Foco.Add(Me.Nif)

        Foco.Add(Me.Tel_Fijo)
        Foco.Add(Me.Tel_Movil)
        Foco.Add(Me.E_Mail)

        Foco.Add(Me.Tipo_Comision)
        Foco.Add(Me.Empleado_Vendedor)

        Foco.Add(Me.Zurdo)
        Foco.Add(Me.Activar_PassWord)
        ' Four calls in this method pass a third argument (1 or 0): Tipo_Empleado,
        ' Impresora_Cajon, TipoJornada_CP and PerfilInformes. All other calls leave it out.
        Foco.Add(Me.Tipo_Empleado, , 1)


        Foco.Add(Me.Impresora_Cajon, , 0)
        Foco.Add(Me.Inicio_Cta_IBAN)
        Foco.Add(Me.Cuenta_Corriente)
        Foco.Add(Me.SEPA_BIC)
        Foco.Add(Me.Nombre_Abrev1)
        Foco.Add(Me.Nombre_Abrev2)


        Foco.Add(Me.Supervisor)
        Foco.Add(Me.Opc_UtilidadExterna)
        Foco.Add(Me.Opc_AnularLinea)
        Foco.Add(Me.Opc_DtoLinea)
        Foco.Add(Me.Opc_OtrasOpciones)
        Foco.Add(Me.Opc_TicketsFactura)

        Foco.Add(Me.Opc_BorrarTicket)
        Foco.Add(Me.Opc_Dto)
        Foco.Add(Me.Opc_PresupuestosTPV)
        Foco.Add(Me.Opc_VerTotales_ResumenSaldo)
        Foco.Add(Me.Opc_Cajon)
        Foco.Add(Me.Opc_TransferenciaPago)
        Foco.Add(Me.Opc_RepetirTicket)
        Foco.Add(Me.Opc_AbonoTicket)

        Foco.Add(Me.Opc_Utilidades)
        Foco.Add(Me.Opc_Precio)
        Foco.Add(Me.Opc_Comprobante)
        Foco.Add(Me.Opc_Regalo)
        Foco.Add(Me.Opc_Fra_Rectificativas)
        Foco.Add(Me.Opc_CargaTarjeta)
        Foco.Add(Me.Opc_AsignarCliente)

        Foco.Add(Me.Opc_ModificarClientes)
        Foco.Add(Me.Opc_UtilidadesCajonAut)
        Foco.Add(Me.Opc_ConsultaSaldo)
        Foco.Add(Me.Opc_TraspasoMesas)
        Foco.Add(Me.Opc_Invitacion)
        Foco.Add(Me.Opc_Personal)
        Foco.Add(Me.Opc_DividirFactura)
        Foco.Add(Me.Opc_SepararFacturas)
        Foco.Add(Me.Opc_ResumenSaldos)
        Foco.Add(Me.Opc_DesconexionHandys)

        Foco.Add(Me.Opc_Reservas)
        Foco.Add(Me.Opc_Recargo)
        Foco.Add(Me.Opc_Propina)
        Foco.Add(Me.Opc_ChequeRegalo)
        Foco.Add(Me.Opc_Planning)
        Foco.Add(Me.Opc_ReservasTyC)
        Foco.Add(Me.Opc_Arreglos)
        Foco.Add(Me.Opc_Encargos)


        Foco.Add(Me.Opc_AbonoPorLinea)
        Foco.Add(Me.Opc_AnularLineaCocina)
        Foco.Add(Me.Opc_VariarUniEnviadasCocina)
        Foco.Add(Me.Opc_AnularLineaComandaAparcada)
        Foco.Add(Me.Opc_Anular_SubLineaEnviadaCocina)
        Foco.Add(Me.Opc_Anular_SubLineaEmisionComprobante)

        Foco.Add(Me.Opc_ModificarPrecio)
        Foco.Add(Me.Opc_NoBorrar_SiComprobante)
        Foco.Add(Me.Opc_VariarUniComprobante)
        Foco.Add(Me.Opc_VariarPrecioComprobante)
        Foco.Add(Me.Opc_Anular_SubLineaComandaAparcada)

        Foco.Add(Me.Opc_RestriccionFechasAsignarCliente)
        Foco.Add(Me.Opc_Cobros)
        Foco.Add(Me.Opc_Caja)
        Foco.Add(Me.Opc_VerBorrarCaja)


        Foco.Add(Me.Opc_Informes)

        Foco.Add(Me.Opc_InformesAutomaticos)
        Foco.Add(Me.Opc_ConsultaDocumentos)
        Foco.Add(Me.Opc_ApuntesCaja)
        Foco.Add(Me.Opc_AnularApunte)


        Foco.Add(Me.Opc_Cierres)

        Foco.Add(Me.Opc_Arqueo)
        Foco.Add(Me.Opc_CajonEnCaja)
        Foco.Add(Me.Opc_EnvioSMS)
        Foco.Add(Me.Opc_ReabrirTurnos)
        Foco.Add(Me.Opc_ReimpresionCierre)
        Foco.Add(Me.Opc_BorradorConsumiciones)
        Foco.Add(Me.Opc_ConfigCierresAutomaticos)
        Foco.Add(Me.Opc_ConceptosCaja)
        Foco.Add(Me.Opc_ImpArqueoCiego)
        Foco.Add(Me.Opc_ImpArqueoGeneral)
        Foco.Add(Me.Opc_ImpArqueoSimple)
        Foco.Add(Me.Opc_ImpArqueoUnaSolaVez)
        Foco.Add(Me.Opc_ModifArqueoUnaVez)
        Foco.Add(Me.Opc_CerrarTurno)
        Foco.Add(Me.Opc_CerrarDia)
        Foco.Add(Me.Opc_ConfInformesAut)

        Foco.Add(Me.Opc_LiquidacionCamareros)
        Foco.Add(Me.Opc_Deposito)

        Foco.Add(Me.Opc_Cierres_Centralizados)
        Foco.Add(Me.Opc_EstadisticaVentas)
        Foco.Add(Me.Opc_ConfigPerfilInformes)
        Foco.Add(Me.Opc_BorradorGuardarropa)
        Foco.Add(Me.Opc_HistoricoCierresAutomaticos)

        Foco.Add(Me.Handy_Modif_Precio)
        Foco.Add(Me.Handy_Unidades_Negativas)
        Foco.Add(Me.Handy_Anular_Linea)
        Foco.Add(Me.Handy_Anular_Linea_Envio_Cocina)
        Foco.Add(Me.Handy_Anular_Linea_Comprobante)
        Foco.Add(Me.Handy_SepararComanda)

        Foco.Add(Me.Handy_VariarUniEnviadasCocina)
        Foco.Add(Me.Handy_VariarUniComprobante)
        Foco.Add(Me.Handy_AnularLineaComandaAparcada)
        Foco.Add(Me.Handy_VariarPrecioComprobante)
        Foco.Add(Me.Handy_Anular_SubLineaEnviadaCocina)
        Foco.Add(Me.Handy_Anular_SubLineaComandaAparcada)
        Foco.Add(Me.Handy_Anular_SubLineaEmisionComprobante)
        Foco.Add(Me.Handy_Traspaso_Mesas)
        Foco.Add(Me.Handy_Emitir_Ticket)
        Foco.Add(Me.Handy_Emitir_Comprobante)
        Foco.Add(Me.Handy_Invitacion)
        Foco.Add(Me.Handy_P1_P5)

        'Controlar Presencia
        Foco.Add(Me.Nombre_ListadosControlPresencia)
        Foco.Add(Me.Con_Presencia)
        Foco.Add(Me.Activar_passWord_Presencia)
        Foco.Add(Me.Supervisor_CP)
        Foco.Add(Me.Permiso_Para_Modificar_CP)

        Foco.Add(Me.TipoJornada_CP, , 1)
        Foco.Add(Me.CodigoEmpleado_Timenet)
        ' The Numerico9 restriction type is applied to fourteen fields, the seven Horas_*CP fields
        ' and the seven HorasPactadas_*CP fields. It is the only non-default restriction given to
        ' plain controls in this method.
        Foco.Add(Me.Horas_LunesCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.Horas_MartesCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.Horas_MiercolesCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.Horas_JuevesCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.Horas_ViernesCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.Horas_SabadoCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.Horas_DomingoCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.HorasPactadas_LuneasCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.HorasPactadas_MartesCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.HorasPactadas_MiercolesCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.HorasPactadas_JuevesCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.HorasPactadas_ViernesCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.HorasPactadas_SabadoCP, CapaUtil.zModTipos.TipoRes.Numerico9)
        Foco.Add(Me.HorasPactadas_DomingoCP, CapaUtil.zModTipos.TipoRes.Numerico9)

        Foco.Add(Me.ClosingOptionCheck)


        Foco.Add(Me.Acceso_Informes)
        ' The grid itself is registered as GridEditable before any of its columns, so each
        ' AddGridR call that follows refers to a grid that is already registered.
        Foco.AddGrid(Me.DataGrid, CapaUtil.zModTipos.TipoRes.GridEditable)
        ' The Camarero and Linea columns are registered with TipoRes.Ninguna and no restriction
        ' object.
        Foco.AddGridR(Me.DataGrid, "Camarero", CapaUtil.zModTipos.TipoRes.Ninguna)
        Foco.AddGridR(Me.DataGrid, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Terminal is the only column given the cRes object. Its type argument matches the type
        ' used to construct cRes, and the argument between them is left out.
        Foco.AddGridR(Me.DataGrid, "Terminal", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, , cRes)
        ' Descripcion can be registered safely here because the method added the column at the
        ' start if it was missing.
        Foco.AddGridR(Me.DataGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.Ninguna)

        ' PerfilInformes is registered after the grid, with the same third-argument value of 0 as
        ' Impresora_Cajon.
        Foco.Add(Me.PerfilInformes, , 0)

        Foco.Add(Me.SoloInformesDelPerfil)
        Foco.Add(Me.SoloAccesoInformesBackOfficeWeb)


        Foco.Add(Me.Observaciones)
        ' SegSmartTillOp5 and SegSmartTillOp6 are registered apart from SegSMARTtill_Op1 to Op4,
        ' keeping their names exactly as they stand, and the order here is the order Foco receives
        ' them.
        Foco.Add(Me.SegSmartTillOp5)
        Foco.Add(Me.SegCajonAut_Op1)
        Foco.Add(Me.SegCajonAut_Op2)
        Foco.Add(Me.SegCajonAut_Op3)

        Foco.Add(Me.SegCajonAut_Op4)
        Foco.Add(Me.SegCajonAut_Op5)
        Foco.Add(Me.SegCajonAut_Op6)
        Foco.Add(Me.SegCajonAut_Op7)
        Foco.Add(Me.SegCajonAut_Op8)

        Foco.Add(Me.SegSmartTillOp6)
        Foco.Add(Me.SegSMARTtill_Op1)
        Foco.Add(Me.SegSMARTtill_Op2)
        Foco.Add(Me.SegSMARTtill_Op3)
        ' This is the last registration. Any control added to the form later is not registered
        ' with Foco unless a call for it is added here.
        Foco.Add(Me.SegSMARTtill_Op4)
    End Sub

End Class
