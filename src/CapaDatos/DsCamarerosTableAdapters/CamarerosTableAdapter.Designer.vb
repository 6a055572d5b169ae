Option Strict Off
Option Explicit On

Namespace DsCamarerosTableAdapters
    
    Partial Public Class CamarerosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Nombre As String, ByVal Original_Direccion As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Nif As String, ByVal Original_Tel_Fijo As String, ByVal Original_Tel_Movil As String, ByVal Original_E_Mail As String, ByVal Original_Tipo_Comision As Decimal, ByVal Original_Tipo_Empleado As Decimal, ByVal Original_PassWord As String, ByVal Original_Activar_PassWord As Boolean, ByVal Original_Con_Presencia As Boolean, ByVal Original_Zurdo As Boolean, ByVal Original_Codigo_Pulsera As String, ByVal Original_Ruta_Grafico As String, ByVal Original_Nombre_Abrev1 As String, ByVal Original_Nombre_Abrev2 As String, ByVal Original_Opc_AnularLinea As Boolean, ByVal Original_Opc_DtoLinea As Boolean, ByVal Original_Opc_Cobros As Boolean, ByVal Original_Opc_OtrasOpciones As Boolean, ByVal Original_Opc_TicketsFactura As Boolean, ByVal Original_Opc_TraspasoMesas As Boolean, ByVal Original_Opc_BorrarTicket As Boolean, ByVal Original_Opc_Invitacion As Boolean, ByVal Original_Opc_Dto As Boolean, ByVal Original_Opc_Propina As Boolean, ByVal Original_Opc_Cajon As Boolean, ByVal Original_Opc_TransferenciaPago As Boolean, ByVal Original_Opc_RepetirTicket As Boolean, ByVal Original_Opc_Caja As Boolean, ByVal Original_Opc_Personal As Boolean, ByVal Original_Opc_AbonoTicket As Boolean, ByVal Original_Opc_Utilidades As Boolean, ByVal Original_Opc_Precio As Boolean, ByVal Original_Opc_Comprobante As Boolean, ByVal Original_Opc_DividirFactura As Boolean, ByVal Original_Opc_Regalo As Boolean, ByVal Original_Opc_SepararFacturas As Boolean, ByVal Original_Opc_Recargo As Boolean, ByVal Original_Opc_AbonoPorLinea As Boolean, ByVal Original_Opc_AnularLineaCocina As Boolean, ByVal Original_Opc_ModificarPrecio As Boolean, ByVal Original_Supervisor As Boolean, ByVal Original_Opc_Reservas As Boolean, ByVal Original_Opc_VerBorrarCaja As Boolean, ByVal Original_Opc_Informes As Boolean, ByVal Original_Opc_ConsultaDocumentos As Boolean, ByVal Original_Opc_ApuntesCaja As Boolean, ByVal Original_Opc_Cierres As Boolean, ByVal Original_Opc_Arqueo As Boolean, ByVal Original_Opc_ImpArqueoCiego As Boolean, ByVal Original_Opc_ImpArqueoGeneral As Boolean, ByVal Original_Opc_ImpArqueoSimple As Boolean, ByVal Original_Opc_ImpArqueoUnaSolaVez As Boolean, ByVal Original_Opc_CerrarTurno As Boolean, ByVal Original_Opc_CerrarDia As Boolean, ByVal Original_Opc_ConfInformesAut As Boolean, ByVal Original_Opc_LiquidacionCamareros As Boolean, ByVal Original_Opc_ConceptosCaja As Boolean, ByVal Original_Opc_Deposito As Boolean, ByVal Original_Opc_CajonEnCaja As Boolean, ByVal Original_Opc_AnularApunte As Boolean, ByVal Original_Opc_NoBorrar_SiComprobante As Boolean, ByVal Original_Opc_Fra_Rectificativas As Boolean, ByVal Original_Empleado_Vendedor As Boolean, ByVal Original_Supervisor_CP As Boolean, ByVal Original_Observaciones As String, ByVal Original_Handy_Modif_Precio As Boolean, ByVal Original_Handy_Unidades_Negativas As Boolean, ByVal Original_Handy_Anular_Linea_Envio_Cocina As Boolean, ByVal Original_Handy_Anular_Linea As Boolean, ByVal Original_Handy_Traspaso_Mesas As Boolean, ByVal Original_Handy_Invitacion As Boolean, ByVal Original_Handy_Anular_Linea_Comprobante As Boolean, ByVal Original_Handy_Emitir_Ticket As Boolean, ByVal Original_Handy_Emitir_Comprobante As Boolean, ByVal Original_Opc_ConsultaSaldo As Boolean, ByVal Original_Opc_CargaTarjeta As Boolean, ByVal Original_Opc_Encargos As Boolean, ByVal Original_Activar_passWord_Presencia As Boolean, ByVal Original_Acceso_Informes As Boolean, ByVal Original_Opc_UtilidadExterna As Boolean, ByVal Original_Opc_EnvioSMS As Boolean, ByVal Original_Opc_Cierres_Centralizados As Boolean, ByVal Original_Opc_BorradorConsumiciones As Boolean, ByVal Original_Opc_BorradorGuardarropa As Boolean, ByVal Original_Opc_InformesAutomaticos As Boolean, ByVal Original_Opc_Planning As Boolean, ByVal Original_Opc_Rtf_FichasTecnicas As Boolean, ByVal Original_Handy_P1_P5 As Boolean, ByVal Original_Handy_SepararComanda As Boolean, ByVal Original_Opc_ModifArqueoUnaVez As Boolean, ByVal Original_Opc_ChequeRegalo As Boolean, ByVal Original_Opc_ReservasTyC As Boolean, ByVal Original_Opc_Arreglos As Boolean, ByVal Original_Opc_UtilidadesCajonAut As Boolean, ByVal Original_Opc_ResumenSaldos As Boolean, ByVal Original_Opc_DesconexionHandys As Boolean, ByVal Original_Opc_VariarUniEnviadasCocina As Boolean, ByVal Original_Handy_VariarUniEnviadasCocina As Boolean, ByVal Original_Opc_VariarUniComprobante As Boolean, ByVal Original_Handy_VariarUniComprobante As Boolean, ByVal Original_Opc_AnularLineaComandaAparcada As Boolean, ByVal Original_Handy_AnularLineaComandaAparcada As Boolean, ByVal Original_Opc_VariarPrecioComprobante As Boolean, ByVal Original_Handy_VariarPrecioComprobante As Boolean, ByVal Original_Impresora_Cajon As Decimal, ByVal Original_Permiso_Para_Modificar_CP As Boolean, ByVal Original_Opc_Anular_SubLineaEnviadaCocina As Boolean, ByVal Original_Handy_Anular_SubLineaEnviadaCocina As Boolean, ByVal Original_Opc_Anular_SubLineaComandaAparcada As Boolean, ByVal Original_Handy_Anular_SubLineaComandaAparcada As Boolean, ByVal Original_Opc_Anular_SubLineaEmisionComprobante As Boolean, ByVal Original_Handy_Anular_SubLineaEmisionComprobante As Boolean, ByVal Original_SeguridadCajonAutomatico As Integer, ByVal Original_SeguridadSMARTtill As Integer, ByVal Original_Opc_ReabrirTurnos As Boolean, ByVal Original_Opc_ModificarClientes As Boolean, ByVal Original_Opc_EstadisticaVentas As Boolean, ByVal Original_TipoJornada_CP As Decimal, ByVal Original_Horas_LunesCP As Decimal, ByVal Original_HorasPactadas_LuneasCP As Decimal, ByVal Original_Horas_MartesCP As Decimal, ByVal Original_HorasPactadas_MartesCP As Decimal, ByVal Original_Horas_MiercolesCP As Decimal, ByVal Original_HorasPactadas_MiercolesCP As Decimal, ByVal Original_Horas_JuevesCP As Decimal, ByVal Original_HorasPactadas_JuevesCP As Decimal, ByVal Original_Horas_ViernesCP As Decimal, ByVal Original_HorasPactadas_ViernesCP As Decimal, ByVal Original_Horas_SabadoCP As Decimal, ByVal Original_HorasPactadas_SabadoCP As Decimal, ByVal Original_Horas_DomingoCP As Decimal, ByVal Original_HorasPactadas_DomingoCP As Decimal, ByVal Original_TotalHoras As Decimal, ByVal Original_TotalHorasParciales As Decimal, ByVal Original_RestriccCambioFechaInf As Boolean, ByVal Original_NuevosPermisos As String, ByVal Original_PerfilInformes As Decimal, ByVal Original_SoloInformesDelPerfil As Boolean, ByVal Original_SoloAccesoInformesBackOfficeWeb As Boolean, ByVal Original_Inicio_Cta_IBAN As String, ByVal Original_Cuenta_Corriente As String, ByVal Original_BIC As String, ByVal Original_Nombre_ListadosControlPresencia As String, ByVal Original_CodigoEmpleado_Timenet As String, ByVal Original_Nexus_StaffId As Integer, ByVal Original_Nexus_StaffName As String, ByVal Original_Nexus_StaffReviewsURL As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Nombre,String)
            End If
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Direccion,String)
            End If
            If (Original_Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Codigo_Postal,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Poblacion,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Nif,String)
            End If
            If (Original_Tel_Fijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Fijo")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Tel_Fijo,String)
            End If
            If (Original_Tel_Movil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Movil")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Tel_Movil,String)
            End If
            If (Original_E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_E_Mail")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_E_Mail,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Tipo_Comision,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Tipo_Empleado,Decimal)
            If (Original_PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PassWord")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PassWord,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Activar_PassWord,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Con_Presencia,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Zurdo,Boolean)
            If (Original_Codigo_Pulsera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Pulsera")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Codigo_Pulsera,String)
            End If
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Ruta_Grafico,String)
            End If
            If (Original_Nombre_Abrev1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Abrev1")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Nombre_Abrev1,String)
            End If
            If (Original_Nombre_Abrev2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Abrev2")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Nombre_Abrev2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Opc_AnularLinea,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Opc_DtoLinea,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Opc_Cobros,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Opc_OtrasOpciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Opc_TicketsFactura,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Opc_TraspasoMesas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Opc_BorrarTicket,Boolean)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Opc_Invitacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Opc_Dto,Boolean)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Opc_Propina,Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Opc_Cajon,Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Opc_TransferenciaPago,Boolean)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Opc_RepetirTicket,Boolean)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Opc_Caja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Opc_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Opc_AbonoTicket,Boolean)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Opc_Utilidades,Boolean)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Opc_Precio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Opc_Comprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Opc_DividirFactura,Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Opc_Regalo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Opc_SepararFacturas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Opc_Recargo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Opc_AbonoPorLinea,Boolean)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Opc_AnularLineaCocina,Boolean)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Opc_ModificarPrecio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Supervisor,Boolean)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Opc_Reservas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Opc_VerBorrarCaja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Opc_Informes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Opc_ConsultaDocumentos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Opc_ApuntesCaja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Opc_Cierres,Boolean)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Opc_Arqueo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Opc_ImpArqueoCiego,Boolean)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Opc_ImpArqueoGeneral,Boolean)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Opc_ImpArqueoSimple,Boolean)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Opc_ImpArqueoUnaSolaVez,Boolean)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Opc_CerrarTurno,Boolean)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Opc_CerrarDia,Boolean)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Opc_ConfInformesAut,Boolean)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Opc_LiquidacionCamareros,Boolean)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Opc_ConceptosCaja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Opc_Deposito,Boolean)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_Opc_CajonEnCaja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_Opc_AnularApunte,Boolean)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Opc_NoBorrar_SiComprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Opc_Fra_Rectificativas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Empleado_Vendedor,Boolean)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Supervisor_CP,Boolean)
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Observaciones,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Handy_Modif_Precio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Handy_Unidades_Negativas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_Handy_Anular_Linea_Envio_Cocina,Boolean)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Handy_Anular_Linea,Boolean)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_Handy_Traspaso_Mesas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_Handy_Invitacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Handy_Anular_Linea_Comprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_Handy_Emitir_Ticket,Boolean)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_Handy_Emitir_Comprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_Opc_ConsultaSaldo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_Opc_CargaTarjeta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_Opc_Encargos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_Activar_passWord_Presencia,Boolean)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_Acceso_Informes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_Opc_UtilidadExterna,Boolean)
            Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_Opc_EnvioSMS,Boolean)
            Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_Opc_Cierres_Centralizados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_Opc_BorradorConsumiciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_Opc_BorradorGuardarropa,Boolean)
            Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_Opc_InformesAutomaticos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_Opc_Planning,Boolean)
            Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_Opc_Rtf_FichasTecnicas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_Handy_P1_P5,Boolean)
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_Handy_SepararComanda,Boolean)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_Opc_ModifArqueoUnaVez,Boolean)
            Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_Opc_ChequeRegalo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_Opc_ReservasTyC,Boolean)
            Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_Opc_Arreglos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_Opc_UtilidadesCajonAut,Boolean)
            Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_Opc_ResumenSaldos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_Opc_DesconexionHandys,Boolean)
            Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_Opc_VariarUniEnviadasCocina,Boolean)
            Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_Handy_VariarUniEnviadasCocina,Boolean)
            Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_Opc_VariarUniComprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_Handy_VariarUniComprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_Opc_AnularLineaComandaAparcada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_Handy_AnularLineaComandaAparcada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_Opc_VariarPrecioComprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_Handy_VariarPrecioComprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_Impresora_Cajon,Decimal)
            Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_Permiso_Para_Modificar_CP,Boolean)
            Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_Opc_Anular_SubLineaEnviadaCocina,Boolean)
            Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_Handy_Anular_SubLineaEnviadaCocina,Boolean)
            Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_Opc_Anular_SubLineaComandaAparcada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_Handy_Anular_SubLineaComandaAparcada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_Opc_Anular_SubLineaEmisionComprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_Handy_Anular_SubLineaEmisionComprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_SeguridadCajonAutomatico,Integer)
            Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_SeguridadSMARTtill,Integer)
            Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_Opc_ReabrirTurnos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_Opc_ModificarClientes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_Opc_EstadisticaVentas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_TipoJornada_CP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_Horas_LunesCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_HorasPactadas_LuneasCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_Horas_MartesCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_HorasPactadas_MartesCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_Horas_MiercolesCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_HorasPactadas_MiercolesCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_Horas_JuevesCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_HorasPactadas_JuevesCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Original_Horas_ViernesCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_HorasPactadas_ViernesCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Original_Horas_SabadoCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_HorasPactadas_SabadoCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Original_Horas_DomingoCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_HorasPactadas_DomingoCP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Original_TotalHoras,Decimal)
            Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_TotalHorasParciales,Decimal)
            Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Original_RestriccCambioFechaInf,Boolean)
            If (Original_NuevosPermisos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NuevosPermisos")
            Else
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_NuevosPermisos,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Original_PerfilInformes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_SoloInformesDelPerfil,Boolean)
            Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Original_SoloAccesoInformesBackOfficeWeb,Boolean)
            If (Original_Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicio_Cta_IBAN")
            Else
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_Inicio_Cta_IBAN,String)
            End If
            If (Original_Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_Corriente")
            Else
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Original_Cuenta_Corriente,String)
            End If
            If (Original_BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BIC")
            Else
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_BIC,String)
            End If
            If (Original_Nombre_ListadosControlPresencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_ListadosControlPresencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(Original_Nombre_ListadosControlPresencia,String)
            End If
            If (Original_CodigoEmpleado_Timenet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoEmpleado_Timenet")
            Else
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_CodigoEmpleado_Timenet,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(149).Value = CType(Original_Nexus_StaffId,Integer)
            If (Original_Nexus_StaffName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nexus_StaffName")
            Else
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_Nexus_StaffName,String)
            End If
            If (Original_Nexus_StaffReviewsURL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nexus_StaffReviewsURL")
            Else
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(Original_Nexus_StaffReviewsURL,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
