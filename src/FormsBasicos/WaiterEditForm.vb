''' <summary>
''' Controls and their bindings to the waiter dataset are set in the designer partial. The screen edits
''' the employees (CapaDatosProcesos's EmployeeMaintenance, with the report access lines its permissions grid shows).
''' </summary>
Public Class WaiterEditForm

    ''' <summary>
    ''' The base form raises this to get its data setup: c receives the maintenance object, the
    ''' dataset the designer binds to, and the binding sources to track. A new bound table on this
    ''' screen needs its own AddBs here, or this handler never hands its source to c.
    ''' </summary>
    Private Sub WaiterEditForm_cfg_ActivarTabla(c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        ' Each raise builds a new EmployeeMaintenance with the two flags as given here; the
        ' handler keeps no reference to it, so c is its only holder in this file.
        c.Ref_Mto = New CapaDatosProcesos.EmployeeMaintenance(True, False)
        c.Ref_DataSet = WaiterDataSet
        c.AddBs(WaiterBindingSource)
        ' The permissions grid's source is registered together with the employee's, both against
        ' the dataset set just above.
        c.AddBs(PermissionsBindingSource)
    End Sub

    ''' <summary>
    ''' The fields bound to the employee's row, the code first.
    ''' </summary>
    Private Sub WaiterEditForm_cfg_OrdenControles(f As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        ' The sequence of Add calls is the order given to f; a new bound field needs its own Add
        ' at the place it should take, or it stays out of the list.
        f.Add(Codigo)
        f.Add(PassWord)
        f.Add(Nombre)
        f.Add(Direccion)
        f.Add(Codigo_Postal)
        f.Add(Poblacion)
        f.Add(Nif)
        f.Add(Tel_Fijo)
        f.Add(Tel_Movil)
        f.Add(E_Mail)
        f.Add(Activar_PassWord)
        f.Add(Zurdo)
        f.Add(Opc_AsignarCliente)
        f.Add(Opc_ModificarClientes)
        f.Add(Opc_Fra_Rectificativas)
        f.Add(Opc_Comprobante)
        f.Add(Opc_Precio)
        f.Add(Opc_Utilidades)
        f.Add(Opc_AbonoTicket)
        f.Add(Opc_RepetirTicket)
        f.Add(Opc_TransferenciaPago)
        f.Add(Opc_Cajon)
        f.Add(Opc_Dto)
        f.Add(Opc_Invitacion)
        f.Add(Opc_BorrarTicket)
        f.Add(Opc_TraspasoMesas)
        f.Add(Opc_TicketsFactura)
        f.Add(Opc_OtrasOpciones)
        f.Add(Opc_DtoLinea)
        f.Add(Opc_AnularLinea)
        f.Add(Supervisor)
        f.Add(Opc_RestriccionFechasAsignarCliente)
        f.Add(Opc_VariarPrecioComprobante)
        f.Add(Opc_AnularLineaComandaAparcada)
        f.Add(Opc_VariarUniComprobante)
        f.Add(Opc_VariarUniEnviadasCocina)
        f.Add(Opc_NoBorrar_SiComprobante)
        f.Add(Opc_ModificarPrecio)
        f.Add(Opc_AnularLineaCocina)
        f.Add(Opc_AbonoPorLinea)
        f.Add(Opc_ReimpresionCierre)
        f.Add(Opc_ReabrirTurnos)
        f.Add(Opc_ModifArqueoUnaVez)
        f.Add(Opc_CajonEnCaja)
        f.Add(Opc_AnularApunte)
        f.Add(Opc_Deposito)
        f.Add(Opc_ConceptosCaja)
        f.Add(Opc_ConfInformesAut)
        f.Add(Opc_CerrarDia)
        f.Add(Opc_CerrarTurno)
        f.Add(Opc_ImpArqueoUnaSolaVez)
        f.Add(Opc_ImpArqueoSimple)
        f.Add(Opc_ImpArqueoGeneral)
        f.Add(Opc_ImpArqueoCiego)
        f.Add(Opc_Arqueo)
        f.Add(Opc_Cierres)
        f.Add(Opc_ApuntesCaja)
        f.Add(Opc_ConsultaDocumentos)
        f.Add(Opc_Informes)
        f.Add(Opc_VerBorrarCaja)
        f.Add(Opc_Caja)
        f.Add(Opc_Cobros)
        f.Add(Observaciones)
    End Sub

End Class
