Namespace DsPresupuestosGestionTableAdapters
    
    Partial Public Class PresupuestosVenta_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal Total_Beneficio_PMC As Decimal) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Num_Presupuesto,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fecha_Presupuesto,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Representante,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Cod_Iva1,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Porcen_Iva1,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Porcen_Rec1,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Base1,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Impor_Iva1,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Impor_Rec1,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Cod_Iva2,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Porcen_Iva2,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Porcen_Rec2,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Base2,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Impor_Iva2,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Impor_Rec2,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Cod_Iva3,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Porcen_Iva3,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Porcen_Rec3,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Base3,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Impor_Iva3,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Impor_Rec3,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Cod_Iva4,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Porcen_Iva4,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Porcen_Rec4,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Base4,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Impor_Iva4,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Impor_Rec4,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Cod_Iva5,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Porcen_Iva5,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Porcen_Rec5,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Base5,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Impor_Iva5,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Impor_Rec5,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Total_Bases,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Total_Ivas,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Total_Rec,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Total_Presupuesto,Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Delegacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Agencia_Transporte,Decimal)
            If (Notas_Presupuesto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas_Presupuesto1")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Notas_Presupuesto1,String)
            End If
            If (Notas_Presupuesto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas_Presupuesto2")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Notas_Presupuesto2,String)
            End If
            If (Notas_Presupuesto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas_Presupuesto3")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Notas_Presupuesto3,String)
            End If
            If (Notas_Presupuesto4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas_Presupuesto4")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Notas_Presupuesto4,String)
            End If
            If (Notas_Presupuesto5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas_Presupuesto5")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Notas_Presupuesto5,String)
            End If
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Nombre_Cliente,String)
            End If
            If (Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Direccion1_Cliente,String)
            End If
            If (Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Direccion2_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Poblacion_Cliente,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Provincia_Cliente,String)
            End If
            If (Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Nombre_Delegacion,String)
            End If
            If (Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Direccion1_Delegacion,String)
            End If
            If (Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Direccion2_Delegacion,String)
            End If
            If (CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(CP_Delegacion,String)
            End If
            If (Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Poblacion_Delegacion,String)
            End If
            If (Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Provincia_Delegacion,String)
            End If
            If (EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(EMail_Delegacion,String)
            End If
            If (Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia")
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Referencia,String)
            End If
            If (Forma_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Forma_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Forma_Envio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Num_Bultos,Decimal)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(Total_Punto_Verde,Decimal)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Tarifa_Venta,Decimal)
            If (E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("E_Mail")
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(E_Mail,String)
            End If
            If (Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax")
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Fax,String)
            End If
            If (Fax_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(Fax_Delegacion,String)
            End If
            If (Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1")
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Telefono1,String)
            End If
            If (Telefono1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Telefono1_Delegacion,String)
            End If
            If (Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2")
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Telefono2,String)
            End If
            If (Telefono2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Telefono2_Delegacion,String)
            End If
            If (TelefonoMovil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TelefonoMovil")
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(TelefonoMovil,String)
            End If
            If (TelefonoMovil_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TelefonoMovil_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(TelefonoMovil_Delegacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Traspasado_Albaran,Boolean)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(Traspasado_Pedido,Boolean)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(Total_Beneficio_UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Total_Beneficio_PMC,Decimal)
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
