Namespace DsPlantillaLineCTableAdapters
    
    Partial Public Class PlantillaLineCTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Es_envio As Boolean, ByVal ER_semanal As Boolean, ByVal ER_unico As Boolean, ByVal Hora_ini As Date, ByVal Hora_fin As Date, ByVal Recibir_dia_marcado As Boolean, ByVal Num_dias_anteriores As Decimal, ByVal Intervalo As Decimal, ByVal Fecha_proximoEnvio As Date, ByVal Pendiente As Boolean, ByVal DG_iva As Boolean, ByVal DG_formas_pago As Boolean, ByVal DG_poblaciones As Boolean, ByVal DG_salones As Boolean, ByVal DG_clientes As Boolean, ByVal DG_calles As Boolean, ByVal DP_empleados As Boolean, ByVal DP_turnos As Boolean, ByVal DA_art_generales As Boolean, ByVal DA_art_mod As Integer, ByVal DA_art_alter As Boolean, ByVal DA_art_coef As Boolean, ByVal DA_art_escandallos As Boolean, ByVal DA_art_preciospactados As Boolean, ByVal DA_art_stock As Boolean, ByVal DA_art_tarifas As Boolean, ByVal DA_departamentos As Boolean, ByVal DA_perfiles_term As Boolean, ByVal DA_comentarios As Boolean, ByVal DA_perfiles_com As Boolean, ByVal DA_menus As Boolean, ByVal DA_fastfoods As Boolean, ByVal DA_Maxipantallas As Boolean, ByVal DS_familias As Boolean, ByVal DS_Proveedores As Boolean, ByVal CT_teclado As Boolean, ByVal DGes_Agencias As Boolean, ByVal DGes_Marcas As Boolean, ByVal DGes_MediosCobro As Boolean, ByVal DGes_Representantes As Boolean, ByVal DGes_Series As Boolean, ByVal DGes_Tarifas As Boolean, ByVal DGes_Tipos_Articulos As Boolean, ByVal DGes_Tipos_Clientes As Boolean, ByVal DGes_Tipos_Remesas As Boolean, ByVal DGes_Zonas As Boolean, ByVal DGes_Zonas_Facturacion As Boolean, ByVal D1 As Boolean, ByVal D2 As Boolean, ByVal D3 As Boolean, ByVal D4 As Boolean, ByVal D5 As Boolean, ByVal D6 As Boolean, ByVal D7 As Boolean, ByVal D8 As Boolean, ByVal D9 As Boolean, ByVal D10 As Boolean, ByVal D11 As Boolean, ByVal D12 As Boolean, ByVal D13 As Boolean, ByVal D14 As Boolean, ByVal D15 As Boolean, ByVal D16 As Boolean, ByVal D17 As Boolean, ByVal D18 As Boolean, ByVal D19 As Boolean, ByVal D20 As Boolean, ByVal D21 As Boolean, ByVal D22 As Boolean, ByVal D23 As Boolean, ByVal D24 As Boolean, ByVal D25 As Boolean, ByVal D26 As Boolean, ByVal D27 As Boolean, ByVal D28 As Boolean, ByVal D29 As Boolean, ByVal D30 As Boolean, ByVal D31 As Boolean, ByVal Perfiles_Auto As Boolean, ByVal DA_perfiles_mod As Boolean, ByVal DP_RelacionesPublicas As Boolean, ByVal DA_Bonos As Boolean, ByVal DA_Tratamientos As Boolean, ByVal DG_FichaSalud As Boolean, ByVal DG_Planning As Boolean, ByVal Plantilla_Pedidos As Boolean, ByVal Plantilla_TyC As Boolean, ByVal Temporada As Boolean, ByVal DA_Sugerencias As Boolean, ByVal DA_Idiomas_Articulos As Boolean, ByVal DA_Packs As Boolean, ByVal DA_ArticulosCartaElectronica As Boolean, ByVal DG_Idiomas_Documento As Boolean, ByVal DA_PerfilesSuplementos As Boolean, ByVal DG_Alergenos As Boolean, ByVal RecCompras As Boolean, ByVal RecPedidos As Boolean, ByVal RecControlP As Boolean, ByVal RecComStock As Boolean, ByVal RecRegularizaciones As Boolean, ByVal RecTraspasos As Boolean, ByVal RecPedidosCompra As Boolean, ByVal RecFacturasCompra As Boolean, ByVal RecFabricacion As Boolean, ByVal RecVentasTPV As Boolean, ByVal DA_art_alergenos As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Es_envio,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ER_semanal,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(ER_unico,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Hora_ini,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Hora_fin,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Recibir_dia_marcado,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Num_dias_anteriores,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Intervalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Fecha_proximoEnvio,Date)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Pendiente,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(DG_iva,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(DG_formas_pago,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(DG_poblaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(DG_salones,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(DG_clientes,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(DG_calles,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(DP_empleados,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(DP_turnos,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(DA_art_generales,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(DA_art_mod,Integer)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(DA_art_alter,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(DA_art_coef,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(DA_art_escandallos,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(DA_art_preciospactados,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(DA_art_stock,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(DA_art_tarifas,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(DA_departamentos,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(DA_perfiles_term,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(DA_comentarios,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(DA_perfiles_com,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(DA_menus,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(DA_fastfoods,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(DA_Maxipantallas,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(DS_familias,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(DS_Proveedores,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(CT_teclado,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(DGes_Agencias,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(DGes_Marcas,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(DGes_MediosCobro,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(DGes_Representantes,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(DGes_Series,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(DGes_Tarifas,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(DGes_Tipos_Articulos,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(DGes_Tipos_Clientes,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(DGes_Tipos_Remesas,Boolean)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(DGes_Zonas,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(DGes_Zonas_Facturacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(D1,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(D2,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(D3,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(D4,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(D5,Boolean)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(D6,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(D7,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(D8,Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(D9,Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(D10,Boolean)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(D11,Boolean)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(D12,Boolean)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(D13,Boolean)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(D14,Boolean)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(D15,Boolean)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(D16,Boolean)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(D17,Boolean)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(D18,Boolean)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(D19,Boolean)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(D20,Boolean)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(D21,Boolean)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(D22,Boolean)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(D23,Boolean)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(D24,Boolean)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(D25,Boolean)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(D26,Boolean)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(D27,Boolean)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(D28,Boolean)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(D29,Boolean)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(D30,Boolean)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(D31,Boolean)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(Perfiles_Auto,Boolean)
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(DA_perfiles_mod,Boolean)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(DP_RelacionesPublicas,Boolean)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(DA_Bonos,Boolean)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(DA_Tratamientos,Boolean)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(DG_FichaSalud,Boolean)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(DG_Planning,Boolean)
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(Plantilla_Pedidos,Boolean)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(Plantilla_TyC,Boolean)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(Temporada,Boolean)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(DA_Sugerencias,Boolean)
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(DA_Idiomas_Articulos,Boolean)
            Me.Adapter.InsertCommand.Parameters(92).Value = CType(DA_Packs,Boolean)
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(DA_ArticulosCartaElectronica,Boolean)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(DG_Idiomas_Documento,Boolean)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(DA_PerfilesSuplementos,Boolean)
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(DG_Alergenos,Boolean)
            Me.Adapter.InsertCommand.Parameters(97).Value = CType(RecCompras,Boolean)
            Me.Adapter.InsertCommand.Parameters(98).Value = CType(RecPedidos,Boolean)
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(RecControlP,Boolean)
            Me.Adapter.InsertCommand.Parameters(100).Value = CType(RecComStock,Boolean)
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(RecRegularizaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(102).Value = CType(RecTraspasos,Boolean)
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(RecPedidosCompra,Boolean)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(RecFacturasCompra,Boolean)
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(RecFabricacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(RecVentasTPV,Boolean)
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(DA_art_alergenos,Boolean)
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
