Namespace DsFacturasGestionTableAdapters
    
    Partial Public Class FacturasVenta_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Serie As String,  _
                            ByVal Num_Factura As Decimal,  _
                            ByVal Fecha_Factura As Date,  _
                            ByVal Codigo_Cliente As Decimal,  _
                            ByVal Forma_Pago As Decimal,  _
                            ByVal Porcen_Iva1 As Decimal,  _
                            ByVal Porcen_Rec1 As Decimal,  _
                            ByVal Base1 As Decimal,  _
                            ByVal Impor_Iva1 As Decimal,  _
                            ByVal Impor_Rec1 As Decimal,  _
                            ByVal Porcen_Iva2 As Decimal,  _
                            ByVal Porcen_Rec2 As Decimal,  _
                            ByVal Base2 As Decimal,  _
                            ByVal Impor_Iva2 As Decimal,  _
                            ByVal Impor_Rec2 As Decimal,  _
                            ByVal Porcen_Iva3 As Decimal,  _
                            ByVal Porcen_Rec3 As Decimal,  _
                            ByVal Base3 As Decimal,  _
                            ByVal Impor_Iva3 As Decimal,  _
                            ByVal Impor_Rec3 As Decimal,  _
                            ByVal Porcen_Iva4 As Decimal,  _
                            ByVal Porcen_Rec4 As Decimal,  _
                            ByVal Base4 As Decimal,  _
                            ByVal Impor_Iva4 As Decimal,  _
                            ByVal Impor_Rec4 As Decimal,  _
                            ByVal Porcen_Iva5 As Decimal,  _
                            ByVal Porcen_Rec5 As Decimal,  _
                            ByVal Base5 As Decimal,  _
                            ByVal Impor_Iva5 As Decimal,  _
                            ByVal Impor_Rec5 As Decimal,  _
                            ByVal Total_Bases As Decimal,  _
                            ByVal Total_Base_Antes_Dto As Decimal,  _
                            ByVal Total_Ivas As Decimal,  _
                            ByVal Total_Rec As Decimal,  _
                            ByVal Total_Factura As Decimal,  _
                            ByVal Nombre_Fiscal As String,  _
                            ByVal Nombre_Comercial As String,  _
                            ByVal Direccion1_Cliente As String,  _
                            ByVal Direccion2_Cliente As String,  _
                            ByVal CP_Cliente As String,  _
                            ByVal Poblacion_Cliente As String,  _
                            ByVal Provincia_Cliente As String,  _
                            ByVal Direccion1_Envio As String,  _
                            ByVal Direccion2_Envio As String,  _
                            ByVal CP_Envio As String,  _
                            ByVal Poblacion_Envio As String,  _
                            ByVal Provincia_Envio As String,  _
                            ByVal EMail_Envio As String,  _
                            ByVal Total_Punto_Verde As Decimal,  _
                            ByVal Porcen_Dto As Decimal,  _
                            ByVal Importe_Dto As Decimal,  _
                            ByVal Porcen_Reten_Fiscal As Decimal,  _
                            ByVal Base_Reten_Fiscal As Decimal,  _
                            ByVal Importe_Reten_Fiscal As Decimal,  _
                            ByVal Porcen_Reten_Comercial As Decimal,  _
                            ByVal Base_Reten_Comercial As Decimal,  _
                            ByVal Importe_Reten_Comercial As Decimal,  _
                            ByVal Total_A_Liquidar As Decimal,  _
                            ByVal Inicio_Cta_IBAN As String,  _
                            ByVal Cuenta_Corriente As String,  _
                            ByVal Cobros_Total_Pagado As Decimal,  _
                            ByVal Cobros_Total_Pendiente As Decimal,  _
                            ByVal Tipo_Remesa As Decimal,  _
                            ByVal Importe_Dto_ProntoPago As Decimal,  _
                            ByVal Importe_Financiacion As Decimal,  _
                            ByVal Porcen_Dto_ProntoPago As Decimal,  _
                            ByVal Porcen_Financiacion As Decimal,  _
                            ByVal Base_Dto_ProntoPago As Decimal,  _
                            ByVal Base_Financiacion As Decimal,  _
                            ByVal Nif_Cliente As String,  _
                            ByVal Enviado_Comunicaciones As Boolean,  _
                            ByVal Recibido_Comunicaciones As Boolean,  _
                            ByVal Es_FraRectificada As Boolean,  _
                            ByVal Fra_Rectidicada_Serie As String,  _
                            ByVal Fra_Rectificada_Concepto1 As String,  _
                            ByVal Fra_Rectificada_Concepto2 As String,  _
                            ByVal Fra_Rectificada_Concepto3 As String,  _
                            ByVal Fra_Rectificada_Fecha As Date,  _
                            ByVal Fra_Rectificada_Importe As Decimal,  _
                            ByVal Fra_Rectificada_NumFactura As Decimal,  _
                            ByVal CP_Delegacion As String,  _
                            ByVal Delegacion As Decimal,  _
                            ByVal Direccion1_Delegacion As String,  _
                            ByVal Direccion2_Delegacion As String,  _
                            ByVal EMail_Delegacion As String,  _
                            ByVal Nombre_Delegacion As String,  _
                            ByVal Poblacion_Delegacion As String,  _
                            ByVal Provincia_Delegacion As String,  _
                            ByVal E_Mail As String,  _
                            ByVal Fax As String,  _
                            ByVal Fax_Delegacion As String,  _
                            ByVal Fax_Envio As String,  _
                            ByVal Telefono1 As String,  _
                            ByVal Telefono1_Delegacion As String,  _
                            ByVal Telefono1_Envio As String,  _
                            ByVal Telefono2 As String,  _
                            ByVal Telefono2_Delegacion As String,  _
                            ByVal Telefono2_Envio As String,  _
                            ByVal TelefonoMovil As String,  _
                            ByVal TelefonoMovil_Delegacion As String,  _
                            ByVal TelefonoMovil_Envio As String,  _
                            ByVal TipoDocumento_Cliente As Decimal,  _
                            ByVal ControlFiscalIdentificativo As String,  _
                            ByVal ControlFiscalQR As String,  _
                            ByVal ControlFiscalIdentificativo1 As String,  _
                            ByVal ControlFiscalIdentificativo2 As String,  _
                            ByVal Num_Impresiones As Decimal,  _
                            ByVal Enviado_WebLink As Boolean,  _
                            ByVal CodigoPaisResidencia_Cliente As Integer,  _
                            ByVal VendedorNIF As String,  _
                            ByVal Fecha_Sistema As Date,  _
                            ByVal Fecha_Operacion As Date,  _
                            ByVal Nombre_Fiscal_Largo As String,  _
                            ByVal Original_Serie As String,  _
                            ByVal Original_Num_Factura As Decimal,  _
                            ByVal Original_Fecha_Factura As Date,  _
                            ByVal Original_Codigo_Cliente As Decimal,  _
                            ByVal Original_Forma_Pago As Decimal,  _
                            ByVal Original_Porcen_Iva1 As Decimal,  _
                            ByVal Original_Porcen_Rec1 As Decimal,  _
                            ByVal Original_Base1 As Decimal,  _
                            ByVal Original_Impor_Iva1 As Decimal,  _
                            ByVal Original_Impor_Rec1 As Decimal,  _
                            ByVal Original_Porcen_Iva2 As Decimal,  _
                            ByVal Original_Porcen_Rec2 As Decimal,  _
                            ByVal Original_Base2 As Decimal,  _
                            ByVal Original_Impor_Iva2 As Decimal,  _
                            ByVal Original_Impor_Rec2 As Decimal,  _
                            ByVal Original_Porcen_Iva3 As Decimal,  _
                            ByVal Original_Porcen_Rec3 As Decimal,  _
                            ByVal Original_Base3 As Decimal,  _
                            ByVal Original_Impor_Iva3 As Decimal,  _
                            ByVal Original_Impor_Rec3 As Decimal,  _
                            ByVal Original_Porcen_Iva4 As Decimal,  _
                            ByVal Original_Porcen_Rec4 As Decimal,  _
                            ByVal Original_Base4 As Decimal,  _
                            ByVal Original_Impor_Iva4 As Decimal,  _
                            ByVal Original_Impor_Rec4 As Decimal,  _
                            ByVal Original_Porcen_Iva5 As Decimal,  _
                            ByVal Original_Porcen_Rec5 As Decimal,  _
                            ByVal Original_Base5 As Decimal,  _
                            ByVal Original_Impor_Iva5 As Decimal,  _
                            ByVal Original_Impor_Rec5 As Decimal,  _
                            ByVal Original_Total_Bases As Decimal,  _
                            ByVal Original_Total_Base_Antes_Dto As Decimal,  _
                            ByVal Original_Total_Ivas As Decimal,  _
                            ByVal Original_Total_Rec As Decimal,  _
                            ByVal Original_Total_Factura As Decimal,  _
                            ByVal Original_Nombre_Fiscal As String,  _
                            ByVal Original_Nombre_Comercial As String,  _
                            ByVal Original_Direccion1_Cliente As String,  _
                            ByVal Original_Direccion2_Cliente As String,  _
                            ByVal Original_CP_Cliente As String,  _
                            ByVal Original_Poblacion_Cliente As String,  _
                            ByVal Original_Provincia_Cliente As String,  _
                            ByVal Original_Direccion1_Envio As String,  _
                            ByVal Original_Direccion2_Envio As String,  _
                            ByVal Original_CP_Envio As String,  _
                            ByVal Original_Poblacion_Envio As String,  _
                            ByVal Original_Provincia_Envio As String,  _
                            ByVal Original_EMail_Envio As String,  _
                            ByVal Original_Total_Punto_Verde As Decimal,  _
                            ByVal Original_Porcen_Dto As Decimal,  _
                            ByVal Original_Importe_Dto As Decimal,  _
                            ByVal Original_Porcen_Reten_Fiscal As Decimal,  _
                            ByVal Original_Base_Reten_Fiscal As Decimal,  _
                            ByVal Original_Importe_Reten_Fiscal As Decimal,  _
                            ByVal Original_Porcen_Reten_Comercial As Decimal,  _
                            ByVal Original_Base_Reten_Comercial As Decimal,  _
                            ByVal Original_Importe_Reten_Comercial As Decimal,  _
                            ByVal Original_Total_A_Liquidar As Decimal,  _
                            ByVal Original_Inicio_Cta_IBAN As String,  _
                            ByVal Original_Cuenta_Corriente As String,  _
                            ByVal Original_Cobros_Total_Pagado As Decimal,  _
                            ByVal Original_Cobros_Total_Pendiente As Decimal,  _
                            ByVal Original_Tipo_Remesa As Decimal,  _
                            ByVal Original_Importe_Dto_ProntoPago As Decimal,  _
                            ByVal Original_Importe_Financiacion As Decimal,  _
                            ByVal Original_Porcen_Dto_ProntoPago As Decimal,  _
                            ByVal Original_Porcen_Financiacion As Decimal,  _
                            ByVal Original_Base_Dto_ProntoPago As Decimal,  _
                            ByVal Original_Base_Financiacion As Decimal,  _
                            ByVal Original_Nif_Cliente As String,  _
                            ByVal Original_Enviado_Comunicaciones As Boolean,  _
                            ByVal Original_Recibido_Comunicaciones As Boolean,  _
                            ByVal Original_Es_FraRectificada As Boolean,  _
                            ByVal Original_Fra_Rectidicada_Serie As String,  _
                            ByVal Original_Fra_Rectificada_Concepto1 As String,  _
                            ByVal Original_Fra_Rectificada_Concepto2 As String,  _
                            ByVal Original_Fra_Rectificada_Concepto3 As String,  _
                            ByVal Original_Fra_Rectificada_Fecha As Date,  _
                            ByVal Original_Fra_Rectificada_Importe As Decimal,  _
                            ByVal Original_Fra_Rectificada_NumFactura As Decimal,  _
                            ByVal Original_CP_Delegacion As String,  _
                            ByVal Original_Delegacion As Decimal,  _
                            ByVal Original_Direccion1_Delegacion As String,  _
                            ByVal Original_Direccion2_Delegacion As String,  _
                            ByVal Original_EMail_Delegacion As String,  _
                            ByVal Original_Nombre_Delegacion As String,  _
                            ByVal Original_Poblacion_Delegacion As String,  _
                            ByVal Original_Provincia_Delegacion As String,  _
                            ByVal Original_E_Mail As String,  _
                            ByVal Original_Fax As String,  _
                            ByVal Original_Fax_Delegacion As String,  _
                            ByVal Original_Fax_Envio As String,  _
                            ByVal Original_Telefono1 As String,  _
                            ByVal Original_Telefono1_Delegacion As String,  _
                            ByVal Original_Telefono1_Envio As String,  _
                            ByVal Original_Telefono2 As String,  _
                            ByVal Original_Telefono2_Delegacion As String,  _
                            ByVal Original_Telefono2_Envio As String,  _
                            ByVal Original_TelefonoMovil As String,  _
                            ByVal Original_TelefonoMovil_Delegacion As String,  _
                            ByVal Original_TelefonoMovil_Envio As String,  _
                            ByVal Original_TipoDocumento_Cliente As Decimal,  _
                            ByVal Original_ControlFiscalIdentificativo As String,  _
                            ByVal Original_ControlFiscalQR As String,  _
                            ByVal Original_ControlFiscalIdentificativo1 As String,  _
                            ByVal Original_ControlFiscalIdentificativo2 As String,  _
                            ByVal Original_Num_Impresiones As Decimal,  _
                            ByVal Original_Enviado_WebLink As Boolean,  _
                            ByVal Original_CodigoPaisResidencia_Cliente As Integer,  _
                            ByVal Original_VendedorNIF As String,  _
                            ByVal Original_Fecha_Sistema As Date,  _
                            ByVal Original_Fecha_Operacion As Date,  _
                            ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Num_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Fecha_Factura,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Porcen_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Porcen_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Impor_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Impor_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Porcen_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Porcen_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Impor_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Impor_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Porcen_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Porcen_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Impor_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Impor_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Porcen_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Porcen_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Impor_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Impor_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Porcen_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Porcen_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Impor_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Impor_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Total_Bases,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Total_Base_Antes_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Total_Ivas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Total_Rec,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Total_Factura,Decimal)
            If (Nombre_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Nombre_Fiscal,String)
            End If
            If (Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Nombre_Comercial,String)
            End If
            If (Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Direccion1_Cliente,String)
            End If
            If (Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Direccion2_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Poblacion_Cliente,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Provincia_Cliente,String)
            End If
            If (Direccion1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Direccion1_Envio,String)
            End If
            If (Direccion2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Direccion2_Envio,String)
            End If
            If (CP_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(CP_Envio,String)
            End If
            If (Poblacion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Poblacion_Envio,String)
            End If
            If (Provincia_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Provincia_Envio,String)
            End If
            If (EMail_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(EMail_Envio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Total_Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Porcen_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Importe_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Porcen_Reten_Fiscal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Base_Reten_Fiscal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Importe_Reten_Fiscal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Porcen_Reten_Comercial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Base_Reten_Comercial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Importe_Reten_Comercial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Total_A_Liquidar,Decimal)
            If (Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicio_Cta_IBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Inicio_Cta_IBAN,String)
            End If
            If (Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_Corriente")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Cuenta_Corriente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Cobros_Total_Pagado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Cobros_Total_Pendiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Tipo_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Importe_Dto_ProntoPago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Importe_Financiacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Porcen_Dto_ProntoPago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Porcen_Financiacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Base_Dto_ProntoPago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Base_Financiacion,Decimal)
            If (Nif_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Nif_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Enviado_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Recibido_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Es_FraRectificada,Boolean)
            If (Fra_Rectidicada_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectidicada_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Fra_Rectidicada_Serie,String)
            End If
            If (Fra_Rectificada_Concepto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectificada_Concepto1")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Fra_Rectificada_Concepto1,String)
            End If
            If (Fra_Rectificada_Concepto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectificada_Concepto2")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Fra_Rectificada_Concepto2,String)
            End If
            If (Fra_Rectificada_Concepto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fra_Rectificada_Concepto3")
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Fra_Rectificada_Concepto3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Fra_Rectificada_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Fra_Rectificada_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Fra_Rectificada_NumFactura,Decimal)
            If (CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(CP_Delegacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Delegacion,Decimal)
            If (Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Direccion1_Delegacion,String)
            End If
            If (Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Direccion2_Delegacion,String)
            End If
            If (EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(EMail_Delegacion,String)
            End If
            If (Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Nombre_Delegacion,String)
            End If
            If (Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Poblacion_Delegacion,String)
            End If
            If (Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Provincia_Delegacion,String)
            End If
            If (E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("E_Mail")
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(E_Mail,String)
            End If
            If (Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax")
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Fax,String)
            End If
            If (Fax_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Fax_Delegacion,String)
            End If
            If (Fax_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Fax_Envio,String)
            End If
            If (Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Telefono1,String)
            End If
            If (Telefono1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Telefono1_Delegacion,String)
            End If
            If (Telefono1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Telefono1_Envio,String)
            End If
            If (Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Telefono2,String)
            End If
            If (Telefono2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Telefono2_Delegacion,String)
            End If
            If (Telefono2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Telefono2_Envio,String)
            End If
            If (TelefonoMovil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TelefonoMovil")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(TelefonoMovil,String)
            End If
            If (TelefonoMovil_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TelefonoMovil_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(TelefonoMovil_Delegacion,String)
            End If
            If (TelefonoMovil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TelefonoMovil_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(TelefonoMovil_Envio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(TipoDocumento_Cliente,Decimal)
            If (ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(ControlFiscalIdentificativo,String)
            End If
            If (ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalQR")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(ControlFiscalQR,String)
            End If
            If (ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(ControlFiscalIdentificativo1,String)
            End If
            If (ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(ControlFiscalIdentificativo2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Num_Impresiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Enviado_WebLink,Boolean)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(CodigoPaisResidencia_Cliente,Integer)
            If (VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VendedorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(VendedorNIF,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Fecha_Sistema,Date)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Fecha_Operacion,Date)
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Nombre_Fiscal_Largo,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Num_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Fecha_Factura,Date)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Porcen_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Porcen_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Impor_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Impor_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Porcen_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Porcen_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Impor_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Impor_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Porcen_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Porcen_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Impor_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Impor_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Porcen_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Porcen_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Impor_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Impor_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Porcen_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Porcen_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Impor_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Impor_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Total_Bases,Decimal)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Total_Base_Antes_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Total_Ivas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Total_Rec,Decimal)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Total_Factura,Decimal)
            If (Original_Nombre_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal")
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Nombre_Fiscal,String)
            End If
            If (Original_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_Nombre_Comercial,String)
            End If
            If (Original_Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Direccion1_Cliente,String)
            End If
            If (Original_Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Direccion2_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Provincia_Cliente,String)
            End If
            If (Original_Direccion1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Direccion1_Envio,String)
            End If
            If (Original_Direccion2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Direccion2_Envio,String)
            End If
            If (Original_CP_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_CP_Envio,String)
            End If
            If (Original_Poblacion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Poblacion_Envio,String)
            End If
            If (Original_Provincia_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Provincia_Envio,String)
            End If
            If (Original_EMail_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_EMail_Envio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_Total_Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Porcen_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_Importe_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Porcen_Reten_Fiscal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Base_Reten_Fiscal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Importe_Reten_Fiscal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_Porcen_Reten_Comercial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Base_Reten_Comercial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Importe_Reten_Comercial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Total_A_Liquidar,Decimal)
            If (Original_Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicio_Cta_IBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_Inicio_Cta_IBAN,String)
            End If
            If (Original_Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_Corriente")
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Cuenta_Corriente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_Cobros_Total_Pagado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Cobros_Total_Pendiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_Tipo_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Importe_Dto_ProntoPago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_Importe_Financiacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Porcen_Dto_ProntoPago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_Porcen_Financiacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Base_Dto_ProntoPago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_Base_Financiacion,Decimal)
            If (Original_Nif_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Nif_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_Enviado_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_Recibido_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_Es_FraRectificada,Boolean)
            If (Original_Fra_Rectidicada_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectidicada_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Fra_Rectidicada_Serie,String)
            End If
            If (Original_Fra_Rectificada_Concepto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectificada_Concepto1")
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_Fra_Rectificada_Concepto1,String)
            End If
            If (Original_Fra_Rectificada_Concepto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectificada_Concepto2")
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_Fra_Rectificada_Concepto2,String)
            End If
            If (Original_Fra_Rectificada_Concepto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fra_Rectificada_Concepto3")
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_Fra_Rectificada_Concepto3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Fra_Rectificada_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_Fra_Rectificada_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_Fra_Rectificada_NumFactura,Decimal)
            If (Original_CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_CP_Delegacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_Delegacion,Decimal)
            If (Original_Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_Direccion1_Delegacion,String)
            End If
            If (Original_Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_Direccion2_Delegacion,String)
            End If
            If (Original_EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_EMail_Delegacion,String)
            End If
            If (Original_Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_Nombre_Delegacion,String)
            End If
            If (Original_Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_Poblacion_Delegacion,String)
            End If
            If (Original_Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_Provincia_Delegacion,String)
            End If
            If (Original_E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_E_Mail")
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_E_Mail,String)
            End If
            If (Original_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax")
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Fax,String)
            End If
            If (Original_Fax_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Fax_Delegacion,String)
            End If
            If (Original_Fax_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Fax_Envio,String)
            End If
            If (Original_Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1")
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_Telefono1,String)
            End If
            If (Original_Telefono1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_Telefono1_Delegacion,String)
            End If
            If (Original_Telefono1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_Telefono1_Envio,String)
            End If
            If (Original_Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2")
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_Telefono2,String)
            End If
            If (Original_Telefono2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_Telefono2_Delegacion,String)
            End If
            If (Original_Telefono2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_Telefono2_Envio,String)
            End If
            If (Original_TelefonoMovil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TelefonoMovil")
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_TelefonoMovil,String)
            End If
            If (Original_TelefonoMovil_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TelefonoMovil_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_TelefonoMovil_Delegacion,String)
            End If
            If (Original_TelefonoMovil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TelefonoMovil_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_TelefonoMovil_Envio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_TipoDocumento_Cliente,Decimal)
            If (Original_ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_ControlFiscalIdentificativo,String)
            End If
            If (Original_ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalQR")
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_ControlFiscalQR,String)
            End If
            If (Original_ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_ControlFiscalIdentificativo1,String)
            End If
            If (Original_ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_ControlFiscalIdentificativo2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Num_Impresiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Enviado_WebLink,Boolean)
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_CodigoPaisResidencia_Cliente,Integer)
            If (Original_VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VendedorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_VendedorNIF,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Fecha_Sistema,Date)
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Fecha_Operacion,Date)
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_Nombre_Fiscal_Largo,String)
            End If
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
