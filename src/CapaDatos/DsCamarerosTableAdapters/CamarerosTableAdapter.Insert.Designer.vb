Option Strict Off
Option Explicit On

Namespace DsCamarerosTableAdapters
    
    Partial Public Class CamarerosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Codigo As Decimal,  _
                    ByVal Nombre As String,  _
                    ByVal Direccion As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Nif As String,  _
                    ByVal Tel_Fijo As String,  _
                    ByVal Tel_Movil As String,  _
                    ByVal E_Mail As String,  _
                    ByVal Tipo_Comision As Decimal,  _
                    ByVal Tipo_Empleado As Decimal,  _
                    ByVal PassWord As String,  _
                    ByVal Activar_PassWord As Boolean,  _
                    ByVal Con_Presencia As Boolean,  _
                    ByVal Zurdo As Boolean,  _
                    ByVal Codigo_Pulsera As String,  _
                    ByVal Ruta_Grafico As String,  _
                    ByVal Nombre_Abrev1 As String,  _
                    ByVal Nombre_Abrev2 As String,  _
                    ByVal Opc_AnularLinea As Boolean,  _
                    ByVal Opc_DtoLinea As Boolean,  _
                    ByVal Opc_Cobros As Boolean,  _
                    ByVal Opc_OtrasOpciones As Boolean,  _
                    ByVal Opc_TicketsFactura As Boolean,  _
                    ByVal Opc_TraspasoMesas As Boolean,  _
                    ByVal Opc_BorrarTicket As Boolean,  _
                    ByVal Opc_Invitacion As Boolean,  _
                    ByVal Opc_Dto As Boolean,  _
                    ByVal Opc_Propina As Boolean,  _
                    ByVal Opc_Cajon As Boolean,  _
                    ByVal Opc_TransferenciaPago As Boolean,  _
                    ByVal Opc_RepetirTicket As Boolean,  _
                    ByVal Opc_Caja As Boolean,  _
                    ByVal Opc_Personal As Boolean,  _
                    ByVal Opc_AbonoTicket As Boolean,  _
                    ByVal Opc_Utilidades As Boolean,  _
                    ByVal Opc_Precio As Boolean,  _
                    ByVal Opc_Comprobante As Boolean,  _
                    ByVal Opc_DividirFactura As Boolean,  _
                    ByVal Opc_Regalo As Boolean,  _
                    ByVal Opc_SepararFacturas As Boolean,  _
                    ByVal Opc_Recargo As Boolean,  _
                    ByVal Opc_AbonoPorLinea As Boolean,  _
                    ByVal Opc_AnularLineaCocina As Boolean,  _
                    ByVal Opc_ModificarPrecio As Boolean,  _
                    ByVal Supervisor As Boolean,  _
                    ByVal Opc_Reservas As Boolean,  _
                    ByVal Opc_VerBorrarCaja As Boolean,  _
                    ByVal Opc_Informes As Boolean,  _
                    ByVal Opc_ConsultaDocumentos As Boolean,  _
                    ByVal Opc_ApuntesCaja As Boolean,  _
                    ByVal Opc_Cierres As Boolean,  _
                    ByVal Opc_Arqueo As Boolean,  _
                    ByVal Opc_ImpArqueoCiego As Boolean,  _
                    ByVal Opc_ImpArqueoGeneral As Boolean,  _
                    ByVal Opc_ImpArqueoSimple As Boolean,  _
                    ByVal Opc_ImpArqueoUnaSolaVez As Boolean,  _
                    ByVal Opc_CerrarTurno As Boolean,  _
                    ByVal Opc_CerrarDia As Boolean,  _
                    ByVal Opc_ConfInformesAut As Boolean,  _
                    ByVal Opc_LiquidacionCamareros As Boolean,  _
                    ByVal Opc_ConceptosCaja As Boolean,  _
                    ByVal Opc_Deposito As Boolean,  _
                    ByVal Opc_CajonEnCaja As Boolean,  _
                    ByVal Opc_AnularApunte As Boolean,  _
                    ByVal Opc_NoBorrar_SiComprobante As Boolean,  _
                    ByVal Opc_Fra_Rectificativas As Boolean,  _
                    ByVal Empleado_Vendedor As Boolean,  _
                    ByVal Supervisor_CP As Boolean,  _
                    ByVal Observaciones As String,  _
                    ByVal Handy_Modif_Precio As Boolean,  _
                    ByVal Handy_Unidades_Negativas As Boolean,  _
                    ByVal Handy_Anular_Linea_Envio_Cocina As Boolean,  _
                    ByVal Handy_Anular_Linea As Boolean,  _
                    ByVal Handy_Traspaso_Mesas As Boolean,  _
                    ByVal Handy_Invitacion As Boolean,  _
                    ByVal Handy_Anular_Linea_Comprobante As Boolean,  _
                    ByVal Handy_Emitir_Ticket As Boolean,  _
                    ByVal Handy_Emitir_Comprobante As Boolean,  _
                    ByVal Opc_ConsultaSaldo As Boolean,  _
                    ByVal Opc_CargaTarjeta As Boolean,  _
                    ByVal Opc_Encargos As Boolean,  _
                    ByVal Activar_passWord_Presencia As Boolean,  _
                    ByVal Acceso_Informes As Boolean,  _
                    ByVal Opc_UtilidadExterna As Boolean,  _
                    ByVal Opc_EnvioSMS As Boolean,  _
                    ByVal Opc_Cierres_Centralizados As Boolean,  _
                    ByVal Opc_BorradorConsumiciones As Boolean,  _
                    ByVal Opc_BorradorGuardarropa As Boolean,  _
                    ByVal Opc_InformesAutomaticos As Boolean,  _
                    ByVal Opc_Planning As Boolean,  _
                    ByVal Opc_Rtf_FichasTecnicas As Boolean,  _
                    ByVal Handy_P1_P5 As Boolean,  _
                    ByVal Handy_SepararComanda As Boolean,  _
                    ByVal Opc_ModifArqueoUnaVez As Boolean,  _
                    ByVal Opc_ChequeRegalo As Boolean,  _
                    ByVal Opc_ReservasTyC As Boolean,  _
                    ByVal Opc_Arreglos As Boolean,  _
                    ByVal Opc_UtilidadesCajonAut As Boolean,  _
                    ByVal Opc_ResumenSaldos As Boolean,  _
                    ByVal Opc_DesconexionHandys As Boolean,  _
                    ByVal Opc_VariarUniEnviadasCocina As Boolean,  _
                    ByVal Handy_VariarUniEnviadasCocina As Boolean,  _
                    ByVal Opc_VariarUniComprobante As Boolean,  _
                    ByVal Handy_VariarUniComprobante As Boolean,  _
                    ByVal Opc_AnularLineaComandaAparcada As Boolean,  _
                    ByVal Handy_AnularLineaComandaAparcada As Boolean,  _
                    ByVal Opc_VariarPrecioComprobante As Boolean,  _
                    ByVal Handy_VariarPrecioComprobante As Boolean,  _
                    ByVal Impresora_Cajon As Decimal,  _
                    ByVal Permiso_Para_Modificar_CP As Boolean,  _
                    ByVal Opc_Anular_SubLineaEnviadaCocina As Boolean,  _
                    ByVal Handy_Anular_SubLineaEnviadaCocina As Boolean,  _
                    ByVal Opc_Anular_SubLineaComandaAparcada As Boolean,  _
                    ByVal Handy_Anular_SubLineaComandaAparcada As Boolean,  _
                    ByVal Opc_Anular_SubLineaEmisionComprobante As Boolean,  _
                    ByVal Handy_Anular_SubLineaEmisionComprobante As Boolean,  _
                    ByVal SeguridadCajonAutomatico As Integer,  _
                    ByVal SeguridadSMARTtill As Integer,  _
                    ByVal Opc_ReabrirTurnos As Boolean,  _
                    ByVal Opc_ModificarClientes As Boolean,  _
                    ByVal Opc_EstadisticaVentas As Boolean,  _
                    ByVal TipoJornada_CP As Decimal,  _
                    ByVal Horas_LunesCP As Decimal,  _
                    ByVal HorasPactadas_LuneasCP As Decimal,  _
                    ByVal Horas_MartesCP As Decimal,  _
                    ByVal HorasPactadas_MartesCP As Decimal,  _
                    ByVal Horas_MiercolesCP As Decimal,  _
                    ByVal HorasPactadas_MiercolesCP As Decimal,  _
                    ByVal Horas_JuevesCP As Decimal,  _
                    ByVal HorasPactadas_JuevesCP As Decimal,  _
                    ByVal Horas_ViernesCP As Decimal,  _
                    ByVal HorasPactadas_ViernesCP As Decimal,  _
                    ByVal Horas_SabadoCP As Decimal,  _
                    ByVal HorasPactadas_SabadoCP As Decimal,  _
                    ByVal Horas_DomingoCP As Decimal,  _
                    ByVal HorasPactadas_DomingoCP As Decimal,  _
                    ByVal TotalHoras As Decimal,  _
                    ByVal TotalHorasParciales As Decimal,  _
                    ByVal RestriccCambioFechaInf As Boolean,  _
                    ByVal NuevosPermisos As String,  _
                    ByVal PerfilInformes As Decimal,  _
                    ByVal SoloInformesDelPerfil As Boolean,  _
                    ByVal SoloAccesoInformesBackOfficeWeb As Boolean,  _
                    ByVal Inicio_Cta_IBAN As String,  _
                    ByVal Cuenta_Corriente As String,  _
                    ByVal BIC As String,  _
                    ByVal Nombre_ListadosControlPresencia As String,  _
                    ByVal CodigoEmpleado_Timenet As String,  _
                    ByVal Nexus_StaffId As Integer,  _
                    ByVal Nexus_StaffName As String,  _
                    ByVal Nexus_StaffReviewsURL As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Nombre,String)
            End If
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Direccion,String)
            End If
            If (Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Codigo_Postal,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Poblacion,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Nif,String)
            End If
            If (Tel_Fijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Fijo")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Tel_Fijo,String)
            End If
            If (Tel_Movil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Movil")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Tel_Movil,String)
            End If
            If (E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("E_Mail")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(E_Mail,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Tipo_Comision,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Tipo_Empleado,Decimal)
            If (PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassWord")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PassWord,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Activar_PassWord,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Con_Presencia,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Zurdo,Boolean)
            If (Codigo_Pulsera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Pulsera")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Codigo_Pulsera,String)
            End If
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Ruta_Grafico,String)
            End If
            If (Nombre_Abrev1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Abrev1")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Nombre_Abrev1,String)
            End If
            If (Nombre_Abrev2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Abrev2")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Nombre_Abrev2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Opc_AnularLinea,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Opc_DtoLinea,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Opc_Cobros,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Opc_OtrasOpciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Opc_TicketsFactura,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Opc_TraspasoMesas,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Opc_BorrarTicket,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Opc_Invitacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Opc_Dto,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Opc_Propina,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Opc_Cajon,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Opc_TransferenciaPago,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Opc_RepetirTicket,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Opc_Caja,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Opc_Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Opc_AbonoTicket,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Opc_Utilidades,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Opc_Precio,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Opc_Comprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Opc_DividirFactura,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Opc_Regalo,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Opc_SepararFacturas,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Opc_Recargo,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Opc_AbonoPorLinea,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Opc_AnularLineaCocina,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Opc_ModificarPrecio,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Supervisor,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Opc_Reservas,Boolean)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Opc_VerBorrarCaja,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Opc_Informes,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Opc_ConsultaDocumentos,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Opc_ApuntesCaja,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Opc_Cierres,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Opc_Arqueo,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Opc_ImpArqueoCiego,Boolean)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Opc_ImpArqueoGeneral,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Opc_ImpArqueoSimple,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Opc_ImpArqueoUnaSolaVez,Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Opc_CerrarTurno,Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(Opc_CerrarDia,Boolean)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Opc_ConfInformesAut,Boolean)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Opc_LiquidacionCamareros,Boolean)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Opc_ConceptosCaja,Boolean)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Opc_Deposito,Boolean)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(Opc_CajonEnCaja,Boolean)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Opc_AnularApunte,Boolean)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(Opc_NoBorrar_SiComprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Opc_Fra_Rectificativas,Boolean)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Empleado_Vendedor,Boolean)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Supervisor_CP,Boolean)
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Observaciones,String)
            End If
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(Handy_Modif_Precio,Boolean)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Handy_Unidades_Negativas,Boolean)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Handy_Anular_Linea_Envio_Cocina,Boolean)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Handy_Anular_Linea,Boolean)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Handy_Traspaso_Mesas,Boolean)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(Handy_Invitacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(Handy_Anular_Linea_Comprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Handy_Emitir_Ticket,Boolean)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(Handy_Emitir_Comprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(Opc_ConsultaSaldo,Boolean)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(Opc_CargaTarjeta,Boolean)
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(Opc_Encargos,Boolean)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(Activar_passWord_Presencia,Boolean)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(Acceso_Informes,Boolean)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(Opc_UtilidadExterna,Boolean)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(Opc_EnvioSMS,Boolean)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(Opc_Cierres_Centralizados,Boolean)
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(Opc_BorradorConsumiciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(Opc_BorradorGuardarropa,Boolean)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(Opc_InformesAutomaticos,Boolean)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(Opc_Planning,Boolean)
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(Opc_Rtf_FichasTecnicas,Boolean)
            Me.Adapter.InsertCommand.Parameters(92).Value = CType(Handy_P1_P5,Boolean)
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(Handy_SepararComanda,Boolean)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(Opc_ModifArqueoUnaVez,Boolean)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(Opc_ChequeRegalo,Boolean)
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(Opc_ReservasTyC,Boolean)
            Me.Adapter.InsertCommand.Parameters(97).Value = CType(Opc_Arreglos,Boolean)
            Me.Adapter.InsertCommand.Parameters(98).Value = CType(Opc_UtilidadesCajonAut,Boolean)
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(Opc_ResumenSaldos,Boolean)
            Me.Adapter.InsertCommand.Parameters(100).Value = CType(Opc_DesconexionHandys,Boolean)
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(Opc_VariarUniEnviadasCocina,Boolean)
            Me.Adapter.InsertCommand.Parameters(102).Value = CType(Handy_VariarUniEnviadasCocina,Boolean)
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(Opc_VariarUniComprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(Handy_VariarUniComprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(Opc_AnularLineaComandaAparcada,Boolean)
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(Handy_AnularLineaComandaAparcada,Boolean)
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(Opc_VariarPrecioComprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(Handy_VariarPrecioComprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(Impresora_Cajon,Decimal)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(Permiso_Para_Modificar_CP,Boolean)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(Opc_Anular_SubLineaEnviadaCocina,Boolean)
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(Handy_Anular_SubLineaEnviadaCocina,Boolean)
            Me.Adapter.InsertCommand.Parameters(113).Value = CType(Opc_Anular_SubLineaComandaAparcada,Boolean)
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(Handy_Anular_SubLineaComandaAparcada,Boolean)
            Me.Adapter.InsertCommand.Parameters(115).Value = CType(Opc_Anular_SubLineaEmisionComprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(116).Value = CType(Handy_Anular_SubLineaEmisionComprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(117).Value = CType(SeguridadCajonAutomatico,Integer)
            Me.Adapter.InsertCommand.Parameters(118).Value = CType(SeguridadSMARTtill,Integer)
            Me.Adapter.InsertCommand.Parameters(119).Value = CType(Opc_ReabrirTurnos,Boolean)
            Me.Adapter.InsertCommand.Parameters(120).Value = CType(Opc_ModificarClientes,Boolean)
            Me.Adapter.InsertCommand.Parameters(121).Value = CType(Opc_EstadisticaVentas,Boolean)
            Me.Adapter.InsertCommand.Parameters(122).Value = CType(TipoJornada_CP,Decimal)
            Me.Adapter.InsertCommand.Parameters(123).Value = CType(Horas_LunesCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(124).Value = CType(HorasPactadas_LuneasCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(125).Value = CType(Horas_MartesCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(126).Value = CType(HorasPactadas_MartesCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(127).Value = CType(Horas_MiercolesCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(128).Value = CType(HorasPactadas_MiercolesCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(129).Value = CType(Horas_JuevesCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(130).Value = CType(HorasPactadas_JuevesCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(131).Value = CType(Horas_ViernesCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(132).Value = CType(HorasPactadas_ViernesCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(133).Value = CType(Horas_SabadoCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(134).Value = CType(HorasPactadas_SabadoCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(135).Value = CType(Horas_DomingoCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(136).Value = CType(HorasPactadas_DomingoCP,Decimal)
            Me.Adapter.InsertCommand.Parameters(137).Value = CType(TotalHoras,Decimal)
            Me.Adapter.InsertCommand.Parameters(138).Value = CType(TotalHorasParciales,Decimal)
            Me.Adapter.InsertCommand.Parameters(139).Value = CType(RestriccCambioFechaInf,Boolean)
            If (NuevosPermisos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NuevosPermisos")
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(NuevosPermisos,String)
            End If
            Me.Adapter.InsertCommand.Parameters(141).Value = CType(PerfilInformes,Decimal)
            Me.Adapter.InsertCommand.Parameters(142).Value = CType(SoloInformesDelPerfil,Boolean)
            Me.Adapter.InsertCommand.Parameters(143).Value = CType(SoloAccesoInformesBackOfficeWeb,Boolean)
            If (Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicio_Cta_IBAN")
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(Inicio_Cta_IBAN,String)
            End If
            If (Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_Corriente")
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(Cuenta_Corriente,String)
            End If
            If (BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BIC")
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(BIC,String)
            End If
            If (Nombre_ListadosControlPresencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_ListadosControlPresencia")
            Else
                Me.Adapter.InsertCommand.Parameters(147).Value = CType(Nombre_ListadosControlPresencia,String)
            End If
            If (CodigoEmpleado_Timenet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoEmpleado_Timenet")
            Else
                Me.Adapter.InsertCommand.Parameters(148).Value = CType(CodigoEmpleado_Timenet,String)
            End If
            Me.Adapter.InsertCommand.Parameters(149).Value = CType(Nexus_StaffId,Integer)
            If (Nexus_StaffName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nexus_StaffName")
            Else
                Me.Adapter.InsertCommand.Parameters(150).Value = CType(Nexus_StaffName,String)
            End If
            If (Nexus_StaffReviewsURL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nexus_StaffReviewsURL")
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(Nexus_StaffReviewsURL,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
