Namespace DsPresupuestosGestionTableAdapters
    
    Partial Public Class PresupuestosVenta_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Serie As String,  _
                    ByVal Num_Presupuesto As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Fecha_Presupuesto As Date,  _
                    ByVal Representante As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Cod_Iva1 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Cod_Iva2 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Cod_Iva3 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Cod_Iva4 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Cod_Iva5 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Rec As Decimal,  _
                    ByVal Total_Presupuesto As Decimal,  _
                    ByVal Delegacion As Decimal,  _
                    ByVal Agencia_Transporte As Decimal,  _
                    ByVal Notas_Presupuesto1 As String,  _
                    ByVal Notas_Presupuesto2 As String,  _
                    ByVal Notas_Presupuesto3 As String,  _
                    ByVal Notas_Presupuesto4 As String,  _
                    ByVal Notas_Presupuesto5 As String,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Direccion1_Cliente As String,  _
                    ByVal Direccion2_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Provincia_Cliente As String,  _
                    ByVal Nombre_Delegacion As String,  _
                    ByVal Direccion1_Delegacion As String,  _
                    ByVal Direccion2_Delegacion As String,  _
                    ByVal CP_Delegacion As String,  _
                    ByVal Poblacion_Delegacion As String,  _
                    ByVal Provincia_Delegacion As String,  _
                    ByVal EMail_Delegacion As String,  _
                    ByVal Referencia As String,  _
                    ByVal Forma_Envio As String,  _
                    ByVal Num_Bultos As Decimal,  _
                    ByVal Total_Punto_Verde As Decimal,  _
                    ByVal Tarifa_Venta As Decimal,  _
                    ByVal E_Mail As String,  _
                    ByVal Fax As String,  _
                    ByVal Fax_Delegacion As String,  _
                    ByVal Telefono1 As String,  _
                    ByVal Telefono1_Delegacion As String,  _
                    ByVal Telefono2 As String,  _
                    ByVal Telefono2_Delegacion As String,  _
                    ByVal TelefonoMovil As String,  _
                    ByVal TelefonoMovil_Delegacion As String,  _
                    ByVal Traspasado_Albaran As Boolean,  _
                    ByVal Traspasado_Pedido As Boolean,  _
                    ByVal Total_Beneficio_UPC As Decimal,  _
                    ByVal Total_Beneficio_PMC As Decimal,  _
                    ByVal Original_Serie As String,  _
                    ByVal Original_Num_Presupuesto As Decimal,  _
                    ByVal Original_Codigo_Cliente As Decimal,  _
                    ByVal Original_Fecha_Presupuesto As Date,  _
                    ByVal Original_Representante As Decimal,  _
                    ByVal Original_Forma_Pago As Decimal,  _
                    ByVal Original_Cod_Iva1 As Decimal,  _
                    ByVal Original_Porcen_Iva1 As Decimal,  _
                    ByVal Original_Porcen_Rec1 As Decimal,  _
                    ByVal Original_Base1 As Decimal,  _
                    ByVal Original_Impor_Iva1 As Decimal,  _
                    ByVal Original_Impor_Rec1 As Decimal,  _
                    ByVal Original_Cod_Iva2 As Decimal,  _
                    ByVal Original_Porcen_Iva2 As Decimal,  _
                    ByVal Original_Porcen_Rec2 As Decimal,  _
                    ByVal Original_Base2 As Decimal,  _
                    ByVal Original_Impor_Iva2 As Decimal,  _
                    ByVal Original_Impor_Rec2 As Decimal,  _
                    ByVal Original_Cod_Iva3 As Decimal,  _
                    ByVal Original_Porcen_Iva3 As Decimal,  _
                    ByVal Original_Porcen_Rec3 As Decimal,  _
                    ByVal Original_Base3 As Decimal,  _
                    ByVal Original_Impor_Iva3 As Decimal,  _
                    ByVal Original_Impor_Rec3 As Decimal,  _
                    ByVal Original_Cod_Iva4 As Decimal,  _
                    ByVal Original_Porcen_Iva4 As Decimal,  _
                    ByVal Original_Porcen_Rec4 As Decimal,  _
                    ByVal Original_Base4 As Decimal,  _
                    ByVal Original_Impor_Iva4 As Decimal,  _
                    ByVal Original_Impor_Rec4 As Decimal,  _
                    ByVal Original_Cod_Iva5 As Decimal,  _
                    ByVal Original_Porcen_Iva5 As Decimal,  _
                    ByVal Original_Porcen_Rec5 As Decimal,  _
                    ByVal Original_Base5 As Decimal,  _
                    ByVal Original_Impor_Iva5 As Decimal,  _
                    ByVal Original_Impor_Rec5 As Decimal,  _
                    ByVal Original_Total_Bases As Decimal,  _
                    ByVal Original_Total_Ivas As Decimal,  _
                    ByVal Original_Total_Rec As Decimal,  _
                    ByVal Original_Total_Presupuesto As Decimal,  _
                    ByVal Original_Delegacion As Decimal,  _
                    ByVal Original_Agencia_Transporte As Decimal,  _
                    ByVal Original_Notas_Presupuesto1 As String,  _
                    ByVal Original_Notas_Presupuesto2 As String,  _
                    ByVal Original_Notas_Presupuesto3 As String,  _
                    ByVal Original_Notas_Presupuesto4 As String,  _
                    ByVal Original_Notas_Presupuesto5 As String,  _
                    ByVal Original_Nombre_Cliente As String,  _
                    ByVal Original_Direccion1_Cliente As String,  _
                    ByVal Original_Direccion2_Cliente As String,  _
                    ByVal Original_CP_Cliente As String,  _
                    ByVal Original_Poblacion_Cliente As String,  _
                    ByVal Original_Provincia_Cliente As String,  _
                    ByVal Original_Nombre_Delegacion As String,  _
                    ByVal Original_Direccion1_Delegacion As String,  _
                    ByVal Original_Direccion2_Delegacion As String,  _
                    ByVal Original_CP_Delegacion As String,  _
                    ByVal Original_Poblacion_Delegacion As String,  _
                    ByVal Original_Provincia_Delegacion As String,  _
                    ByVal Original_EMail_Delegacion As String,  _
                    ByVal Original_Referencia As String,  _
                    ByVal Original_Forma_Envio As String,  _
                    ByVal Original_Num_Bultos As Decimal,  _
                    ByVal Original_Total_Punto_Verde As Decimal,  _
                    ByVal Original_Tarifa_Venta As Decimal,  _
                    ByVal Original_E_Mail As String,  _
                    ByVal Original_Fax As String,  _
                    ByVal Original_Fax_Delegacion As String,  _
                    ByVal Original_Telefono1 As String,  _
                    ByVal Original_Telefono1_Delegacion As String,  _
                    ByVal Original_Telefono2 As String,  _
                    ByVal Original_Telefono2_Delegacion As String,  _
                    ByVal Original_TelefonoMovil As String,  _
                    ByVal Original_TelefonoMovil_Delegacion As String,  _
                    ByVal Original_Traspasado_Albaran As Boolean,  _
                    ByVal Original_Traspasado_Pedido As Boolean,  _
                    ByVal Original_Total_Beneficio_UPC As Decimal,  _
                    ByVal Original_Total_Beneficio_PMC As Decimal) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Num_Presupuesto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha_Presupuesto,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Representante,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Cod_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Porcen_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Porcen_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Impor_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Impor_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Cod_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Porcen_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Porcen_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Impor_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Impor_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Cod_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Porcen_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Porcen_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Impor_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Impor_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Cod_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Porcen_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Porcen_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Impor_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Impor_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Cod_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Porcen_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Porcen_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Impor_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Impor_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Total_Bases,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Total_Ivas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Total_Rec,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Total_Presupuesto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Delegacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Agencia_Transporte,Decimal)
            If (Notas_Presupuesto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas_Presupuesto1")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Notas_Presupuesto1,String)
            End If
            If (Notas_Presupuesto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas_Presupuesto2")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Notas_Presupuesto2,String)
            End If
            If (Notas_Presupuesto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas_Presupuesto3")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Notas_Presupuesto3,String)
            End If
            If (Notas_Presupuesto4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas_Presupuesto4")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Notas_Presupuesto4,String)
            End If
            If (Notas_Presupuesto5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas_Presupuesto5")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Notas_Presupuesto5,String)
            End If
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Nombre_Cliente,String)
            End If
            If (Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Direccion1_Cliente,String)
            End If
            If (Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Direccion2_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Poblacion_Cliente,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Provincia_Cliente,String)
            End If
            If (Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Nombre_Delegacion,String)
            End If
            If (Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Direccion1_Delegacion,String)
            End If
            If (Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Direccion2_Delegacion,String)
            End If
            If (CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(CP_Delegacion,String)
            End If
            If (Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Poblacion_Delegacion,String)
            End If
            If (Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Provincia_Delegacion,String)
            End If
            If (EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(EMail_Delegacion,String)
            End If
            If (Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Referencia,String)
            End If
            If (Forma_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Forma_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Forma_Envio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Num_Bultos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Total_Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Tarifa_Venta,Decimal)
            If (E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("E_Mail")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(E_Mail,String)
            End If
            If (Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Fax,String)
            End If
            If (Fax_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Fax_Delegacion,String)
            End If
            If (Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Telefono1,String)
            End If
            If (Telefono1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Telefono1_Delegacion,String)
            End If
            If (Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Telefono2,String)
            End If
            If (Telefono2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Telefono2_Delegacion,String)
            End If
            If (TelefonoMovil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TelefonoMovil")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(TelefonoMovil,String)
            End If
            If (TelefonoMovil_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TelefonoMovil_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(TelefonoMovil_Delegacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Traspasado_Albaran,Boolean)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Traspasado_Pedido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Total_Beneficio_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Total_Beneficio_PMC,Decimal)
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Num_Presupuesto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Fecha_Presupuesto,Date)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Representante,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Cod_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Porcen_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Porcen_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Impor_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Impor_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Cod_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Porcen_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Porcen_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Impor_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Impor_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Cod_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Porcen_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Porcen_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Impor_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Impor_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Cod_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Porcen_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Porcen_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Impor_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Impor_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Cod_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Porcen_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Porcen_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Impor_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Impor_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Total_Bases,Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Total_Ivas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Total_Rec,Decimal)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Total_Presupuesto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Delegacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Agencia_Transporte,Decimal)
            If (Original_Notas_Presupuesto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas_Presupuesto1")
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Notas_Presupuesto1,String)
            End If
            If (Original_Notas_Presupuesto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas_Presupuesto2")
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Notas_Presupuesto2,String)
            End If
            If (Original_Notas_Presupuesto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas_Presupuesto3")
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Notas_Presupuesto3,String)
            End If
            If (Original_Notas_Presupuesto4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas_Presupuesto4")
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Notas_Presupuesto4,String)
            End If
            If (Original_Notas_Presupuesto5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas_Presupuesto5")
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Notas_Presupuesto5,String)
            End If
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Nombre_Cliente,String)
            End If
            If (Original_Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Direccion1_Cliente,String)
            End If
            If (Original_Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Direccion2_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Provincia_Cliente,String)
            End If
            If (Original_Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Nombre_Delegacion,String)
            End If
            If (Original_Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Direccion1_Delegacion,String)
            End If
            If (Original_Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Direccion2_Delegacion,String)
            End If
            If (Original_CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_CP_Delegacion,String)
            End If
            If (Original_Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Poblacion_Delegacion,String)
            End If
            If (Original_Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Provincia_Delegacion,String)
            End If
            If (Original_EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_EMail_Delegacion,String)
            End If
            If (Original_Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Referencia,String)
            End If
            If (Original_Forma_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Forma_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Forma_Envio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Num_Bultos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Total_Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Tarifa_Venta,Decimal)
            If (Original_E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_E_Mail")
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_E_Mail,String)
            End If
            If (Original_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax")
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Fax,String)
            End If
            If (Original_Fax_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Fax_Delegacion,String)
            End If
            If (Original_Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1")
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Telefono1,String)
            End If
            If (Original_Telefono1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Telefono1_Delegacion,String)
            End If
            If (Original_Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2")
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Telefono2,String)
            End If
            If (Original_Telefono2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_Telefono2_Delegacion,String)
            End If
            If (Original_TelefonoMovil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TelefonoMovil")
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_TelefonoMovil,String)
            End If
            If (Original_TelefonoMovil_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TelefonoMovil_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_TelefonoMovil_Delegacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Traspasado_Albaran,Boolean)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Traspasado_Pedido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Total_Beneficio_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Total_Beneficio_PMC,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
