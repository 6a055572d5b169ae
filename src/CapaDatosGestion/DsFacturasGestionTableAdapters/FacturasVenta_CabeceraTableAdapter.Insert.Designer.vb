Namespace DsFacturasGestionTableAdapters
    
    Partial Public Class FacturasVenta_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal Num_Factura As Decimal, ByVal Fecha_Factura As Date, ByVal Codigo_Cliente As Decimal, ByVal Forma_Pago As Decimal, ByVal Porcen_Iva1 As Decimal, ByVal Porcen_Rec1 As Decimal, ByVal Base1 As Decimal, ByVal Impor_Iva1 As Decimal, ByVal Impor_Rec1 As Decimal, ByVal Porcen_Iva2 As Decimal, ByVal Porcen_Rec2 As Decimal, ByVal Base2 As Decimal, ByVal Impor_Iva2 As Decimal, ByVal Impor_Rec2 As Decimal, ByVal Porcen_Iva3 As Decimal, ByVal Porcen_Rec3 As Decimal, ByVal Base3 As Decimal, ByVal Impor_Iva3 As Decimal, ByVal Impor_Rec3 As Decimal, ByVal Porcen_Iva4 As Decimal, ByVal Porcen_Rec4 As Decimal, ByVal Base4 As Decimal, ByVal Impor_Iva4 As Decimal, ByVal Impor_Rec4 As Decimal, ByVal Porcen_Iva5 As Decimal, ByVal Porcen_Rec5 As Decimal, ByVal Base5 As Decimal, ByVal Impor_Iva5 As Decimal, ByVal Impor_Rec5 As Decimal, ByVal Total_Bases As Decimal, ByVal Total_Base_Antes_Dto As Decimal, ByVal Total_Ivas As Decimal, ByVal Total_Rec As Decimal, ByVal Total_Factura As Decimal, ByVal Nombre_Fiscal As String, ByVal Nombre_Comercial As String, ByVal Direccion1_Cliente As String, ByVal Direccion2_Cliente As String, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal Provincia_Cliente As String, ByVal Direccion1_Envio As String, ByVal Direccion2_Envio As String, ByVal CP_Envio As String, ByVal Poblacion_Envio As String, ByVal Provincia_Envio As String, ByVal EMail_Envio As String, ByVal Total_Punto_Verde As Decimal, ByVal Porcen_Dto As Decimal, ByVal Importe_Dto As Decimal, ByVal Porcen_Reten_Fiscal As Decimal, ByVal Base_Reten_Fiscal As Decimal, ByVal Importe_Reten_Fiscal As Decimal, ByVal Porcen_Reten_Comercial As Decimal, ByVal Base_Reten_Comercial As Decimal, ByVal Importe_Reten_Comercial As Decimal, ByVal Total_A_Liquidar As Decimal, ByVal Inicio_Cta_IBAN As String, ByVal Cuenta_Corriente As String, ByVal Cobros_Total_Pagado As Decimal, ByVal Cobros_Total_Pendiente As Decimal, ByVal Tipo_Remesa As Decimal, ByVal Importe_Dto_ProntoPago As Decimal, ByVal Importe_Financiacion As Decimal, ByVal Porcen_Dto_ProntoPago As Decimal, ByVal Porcen_Financiacion As Decimal, ByVal Base_Dto_ProntoPago As Decimal, ByVal Base_Financiacion As Decimal, ByVal Nif_Cliente As String, ByVal Enviado_Comunicaciones As Boolean, ByVal Recibido_Comunicaciones As Boolean, ByVal Es_FraRectificada As Boolean, ByVal Fra_Rectidicada_Serie As String, ByVal Fra_Rectificada_Concepto1 As String, ByVal Fra_Rectificada_Concepto2 As String, ByVal Fra_Rectificada_Concepto3 As String, ByVal Fra_Rectificada_Fecha As Date, ByVal Fra_Rectificada_Importe As Decimal, ByVal Fra_Rectificada_NumFactura As Decimal, ByVal CP_Delegacion As String, ByVal Delegacion As Decimal, ByVal Direccion1_Delegacion As String, ByVal Direccion2_Delegacion As String, ByVal EMail_Delegacion As String, ByVal Nombre_Delegacion As String, ByVal Poblacion_Delegacion As String, ByVal Provincia_Delegacion As String, ByVal E_Mail As String, ByVal Fax As String, ByVal Fax_Delegacion As String, ByVal Fax_Envio As String, ByVal Telefono1 As String, ByVal Telefono1_Delegacion As String, ByVal Telefono1_Envio As String, ByVal Telefono2 As String, ByVal Telefono2_Delegacion As String, ByVal Telefono2_Envio As String, ByVal TelefonoMovil As String, ByVal TelefonoMovil_Delegacion As String, ByVal TelefonoMovil_Envio As String, ByVal TipoDocumento_Cliente As Decimal, ByVal ControlFiscalIdentificativo As String, ByVal ControlFiscalQR As String, ByVal ControlFiscalIdentificativo1 As String, ByVal ControlFiscalIdentificativo2 As String, ByVal Num_Impresiones As Decimal, ByVal Enviado_WebLink As Boolean, ByVal CodigoPaisResidencia_Cliente As Integer, ByVal VendedorNIF As String, ByVal Fecha_Sistema As Date, ByVal Fecha_Operacion As Date, ByVal Nombre_Fiscal_Largo As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Num_Factura,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Fecha_Factura,Date)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Porcen_Iva1,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Porcen_Rec1,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Base1,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Impor_Iva1,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Impor_Rec1,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Porcen_Iva2,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Porcen_Rec2,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Base2,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Impor_Iva2,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Impor_Rec2,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Porcen_Iva3,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Porcen_Rec3,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Base3,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Impor_Iva3,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Impor_Rec3,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Porcen_Iva4,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Porcen_Rec4,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Base4,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Impor_Iva4,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Impor_Rec4,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Porcen_Iva5,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Porcen_Rec5,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Base5,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Impor_Iva5,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Impor_Rec5,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Total_Bases,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Total_Base_Antes_Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Total_Ivas,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Total_Rec,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Total_Factura,Decimal)
            If (Nombre_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal")
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Nombre_Fiscal,String)
            End If
            If (Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Comercial")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Nombre_Comercial,String)
            End If
            If (Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Direccion1_Cliente,String)
            End If
            If (Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Direccion2_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Poblacion_Cliente,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Provincia_Cliente,String)
            End If
            If (Direccion1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Direccion1_Envio,String)
            End If
            If (Direccion2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Direccion2_Envio,String)
            End If
            If (CP_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(CP_Envio,String)
            End If
            If (Poblacion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Poblacion_Envio,String)
            End If
            If (Provincia_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Provincia_Envio,String)
            End If
            If (EMail_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(EMail_Envio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Total_Punto_Verde,Decimal)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Porcen_Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Importe_Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Porcen_Reten_Fiscal,Decimal)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Base_Reten_Fiscal,Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Importe_Reten_Fiscal,Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Porcen_Reten_Comercial,Decimal)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Base_Reten_Comercial,Decimal)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Importe_Reten_Comercial,Decimal)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Total_A_Liquidar,Decimal)
            If (Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicio_Cta_IBAN")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Inicio_Cta_IBAN,String)
            End If
            If (Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_Corriente")
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Cuenta_Corriente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Cobros_Total_Pagado,Decimal)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Cobros_Total_Pendiente,Decimal)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Tipo_Remesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(Importe_Dto_ProntoPago,Decimal)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Importe_Financiacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(Porcen_Dto_ProntoPago,Decimal)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Porcen_Financiacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Base_Dto_ProntoPago,Decimal)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Base_Financiacion,Decimal)
            If (Nif_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Nif_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(Enviado_Comunicaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Recibido_Comunicaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Es_FraRectificada,Boolean)
            If (Fra_Rectidicada_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectidicada_Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Fra_Rectidicada_Serie,String)
            End If
            If (Fra_Rectificada_Concepto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectificada_Concepto1")
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Fra_Rectificada_Concepto1,String)
            End If
            If (Fra_Rectificada_Concepto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectificada_Concepto2")
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Fra_Rectificada_Concepto2,String)
            End If
            If (Fra_Rectificada_Concepto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectificada_Concepto3")
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(Fra_Rectificada_Concepto3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Fra_Rectificada_Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(Fra_Rectificada_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(Fra_Rectificada_NumFactura,Decimal)
            If (CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(CP_Delegacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(Delegacion,Decimal)
            If (Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(Direccion1_Delegacion,String)
            End If
            If (Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(Direccion2_Delegacion,String)
            End If
            If (EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(EMail_Delegacion,String)
            End If
            If (Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(Nombre_Delegacion,String)
            End If
            If (Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(Poblacion_Delegacion,String)
            End If
            If (Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(Provincia_Delegacion,String)
            End If
            If (E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("E_Mail")
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(E_Mail,String)
            End If
            If (Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax")
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(Fax,String)
            End If
            If (Fax_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(Fax_Delegacion,String)
            End If
            If (Fax_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(Fax_Envio,String)
            End If
            If (Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1")
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(Telefono1,String)
            End If
            If (Telefono1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(Telefono1_Delegacion,String)
            End If
            If (Telefono1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(Telefono1_Envio,String)
            End If
            If (Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2")
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(Telefono2,String)
            End If
            If (Telefono2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(Telefono2_Delegacion,String)
            End If
            If (Telefono2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(Telefono2_Envio,String)
            End If
            If (TelefonoMovil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TelefonoMovil")
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(TelefonoMovil,String)
            End If
            If (TelefonoMovil_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TelefonoMovil_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(TelefonoMovil_Delegacion,String)
            End If
            If (TelefonoMovil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TelefonoMovil_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(TelefonoMovil_Envio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(TipoDocumento_Cliente,Decimal)
            If (ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo")
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(ControlFiscalIdentificativo,String)
            End If
            If (ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalQR")
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(ControlFiscalQR,String)
            End If
            If (ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo1")
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(ControlFiscalIdentificativo1,String)
            End If
            If (ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo2")
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(ControlFiscalIdentificativo2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(Num_Impresiones,Decimal)
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(Enviado_WebLink,Boolean)
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(CodigoPaisResidencia_Cliente,Integer)
            If (VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VendedorNIF")
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(VendedorNIF,String)
            End If
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(Fecha_Sistema,Date)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(Fecha_Operacion,Date)
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(Nombre_Fiscal_Largo,String)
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
