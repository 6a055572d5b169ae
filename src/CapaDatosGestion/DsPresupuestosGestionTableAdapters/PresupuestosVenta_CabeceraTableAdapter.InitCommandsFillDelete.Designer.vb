Option Strict Off
Option Explicit On

Namespace DsPresupuestosGestionTableAdapters
    
    Partial Public Class PresupuestosVenta_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos_Gestion.My.MySettings.Default.CapaDatos_GestionConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Serie, Num_Presupuesto, Codigo_Cliente, Fecha_Presupuesto, Repres"& _ 
                "entante, Forma_Pago, Cod_Iva1, Porcen_Iva1, Porcen_Rec1, Base1, Impor_Iva1, Impo"& _ 
                "r_Rec1, Cod_Iva2, Porcen_Iva2, Porcen_Rec2, Base2, Impor_Iva2, Impor_Rec2, Cod_I"& _ 
                "va3, Porcen_Iva3, Porcen_Rec3, Base3, Impor_Iva3, Impor_Rec3, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     Cod_Iva4, Porc"& _ 
                "en_Iva4, Porcen_Rec4, Base4, Impor_Iva4, Impor_Rec4, Cod_Iva5, Porcen_Iva5, Porc"& _ 
                "en_Rec5, Base5, Impor_Iva5, Impor_Rec5, Total_Bases, Total_Ivas, Total_Rec, Tota"& _ 
                "l_Presupuesto, Delegacion, Agencia_Transporte, Notas_Presupuesto1, Notas_Presupu"& _ 
                "esto2, Notas_Presupuesto3, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     Notas_Presupuesto4, Notas_Presupuesto5, N"& _ 
                "ombre_Cliente, Direccion1_Cliente, Direccion2_Cliente, CP_Cliente, Poblacion_Cli"& _ 
                "ente, Provincia_Cliente, Nombre_Delegacion, Direccion1_Delegacion, Direccion2_De"& _ 
                "legacion, CP_Delegacion, Poblacion_Delegacion, Provincia_Delegacion, EMail_Delega"& _ 
                "cion, Referencia, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     Forma_Envio, Num_Bultos, Total_Punto_Verde, Tarifa_Venta, E_Mail, Fax, Fax_"& _ 
                "Delegacion, Telefono1, Telefono1_Delegacion, Telefono2, Telefono2_Delegacion, Tel"& _ 
                "efonoMovil, TelefonoMovil_Delegacion, Traspasado_Albaran, Traspasado_Pedido, Tota"& _ 
                "l_Beneficio_UPC, Total_Beneficio_PMC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM           PresupuestosVenta_Ca"& _ 
                "becera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPresupuestosGestion.PresupuestosVenta_CabeceraDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsPresupuestosGestion.PresupuestosVenta_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPresupuestosGestion.PresupuestosVenta_CabeceraDataTable = New DsPresupuestosGestion.PresupuestosVenta_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPresupuestosGestion.PresupuestosVenta_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPresupuestosGestion) As Integer
            Return Me.Adapter.Update(dataSet, "PresupuestosVenta_Cabecera")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_Num_Presupuesto As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Fecha_Presupuesto As Date, ByVal Original_Representante As Decimal, ByVal Original_Forma_Pago As Decimal, ByVal Original_Cod_Iva1 As Decimal, ByVal Original_Porcen_Iva1 As Decimal, ByVal Original_Porcen_Rec1 As Decimal, ByVal Original_Base1 As Decimal, ByVal Original_Impor_Iva1 As Decimal, ByVal Original_Impor_Rec1 As Decimal, ByVal Original_Cod_Iva2 As Decimal, ByVal Original_Porcen_Iva2 As Decimal, ByVal Original_Porcen_Rec2 As Decimal, ByVal Original_Base2 As Decimal, ByVal Original_Impor_Iva2 As Decimal, ByVal Original_Impor_Rec2 As Decimal, ByVal Original_Cod_Iva3 As Decimal, ByVal Original_Porcen_Iva3 As Decimal, ByVal Original_Porcen_Rec3 As Decimal, ByVal Original_Base3 As Decimal, ByVal Original_Impor_Iva3 As Decimal, ByVal Original_Impor_Rec3 As Decimal, ByVal Original_Cod_Iva4 As Decimal, ByVal Original_Porcen_Iva4 As Decimal, ByVal Original_Porcen_Rec4 As Decimal, ByVal Original_Base4 As Decimal, ByVal Original_Impor_Iva4 As Decimal, ByVal Original_Impor_Rec4 As Decimal, ByVal Original_Cod_Iva5 As Decimal, ByVal Original_Porcen_Iva5 As Decimal, ByVal Original_Porcen_Rec5 As Decimal, ByVal Original_Base5 As Decimal, ByVal Original_Impor_Iva5 As Decimal, ByVal Original_Impor_Rec5 As Decimal, ByVal Original_Total_Bases As Decimal, ByVal Original_Total_Ivas As Decimal, ByVal Original_Total_Rec As Decimal, ByVal Original_Total_Presupuesto As Decimal, ByVal Original_Delegacion As Decimal, ByVal Original_Agencia_Transporte As Decimal, ByVal Original_Notas_Presupuesto1 As String, ByVal Original_Notas_Presupuesto2 As String, ByVal Original_Notas_Presupuesto3 As String, ByVal Original_Notas_Presupuesto4 As String, ByVal Original_Notas_Presupuesto5 As String, ByVal Original_Nombre_Cliente As String, ByVal Original_Direccion1_Cliente As String, ByVal Original_Direccion2_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_Provincia_Cliente As String, ByVal Original_Nombre_Delegacion As String, ByVal Original_Direccion1_Delegacion As String, ByVal Original_Direccion2_Delegacion As String, ByVal Original_CP_Delegacion As String, ByVal Original_Poblacion_Delegacion As String, ByVal Original_Provincia_Delegacion As String, ByVal Original_EMail_Delegacion As String, ByVal Original_Referencia As String, ByVal Original_Forma_Envio As String, ByVal Original_Num_Bultos As Decimal, ByVal Original_Total_Punto_Verde As Decimal, ByVal Original_Tarifa_Venta As Decimal, ByVal Original_E_Mail As String, ByVal Original_Fax As String, ByVal Original_Fax_Delegacion As String, ByVal Original_Telefono1 As String, ByVal Original_Telefono1_Delegacion As String, ByVal Original_Telefono2 As String, ByVal Original_Telefono2_Delegacion As String, ByVal Original_TelefonoMovil As String, ByVal Original_TelefonoMovil_Delegacion As String, ByVal Original_Traspasado_Albaran As Boolean, ByVal Original_Traspasado_Pedido As Boolean, ByVal Original_Total_Beneficio_UPC As Decimal, ByVal Original_Total_Beneficio_PMC As Decimal) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Num_Presupuesto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha_Presupuesto,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Representante,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Cod_Iva1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Porcen_Iva1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Porcen_Rec1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Base1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Impor_Iva1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Impor_Rec1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Cod_Iva2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Porcen_Iva2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Porcen_Rec2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Base2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Impor_Iva2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Impor_Rec2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Cod_Iva3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Porcen_Iva3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Porcen_Rec3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Base3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Impor_Iva3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Impor_Rec3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Cod_Iva4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Porcen_Iva4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Porcen_Rec4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Base4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Impor_Iva4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Impor_Rec4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Cod_Iva5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Porcen_Iva5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Porcen_Rec5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Base5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Impor_Iva5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Impor_Rec5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Total_Bases,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Total_Ivas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Total_Rec,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Total_Presupuesto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Delegacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Agencia_Transporte,Decimal)
            If (Original_Notas_Presupuesto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas_Presupuesto1")
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Notas_Presupuesto1,String)
            End If
            If (Original_Notas_Presupuesto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas_Presupuesto2")
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Notas_Presupuesto2,String)
            End If
            If (Original_Notas_Presupuesto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas_Presupuesto3")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Notas_Presupuesto3,String)
            End If
            If (Original_Notas_Presupuesto4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas_Presupuesto4")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Notas_Presupuesto4,String)
            End If
            If (Original_Notas_Presupuesto5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas_Presupuesto5")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Notas_Presupuesto5,String)
            End If
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Nombre_Cliente,String)
            End If
            If (Original_Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Direccion1_Cliente,String)
            End If
            If (Original_Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Direccion2_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Provincia_Cliente,String)
            End If
            If (Original_Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Nombre_Delegacion,String)
            End If
            If (Original_Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Direccion1_Delegacion,String)
            End If
            If (Original_Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Direccion2_Delegacion,String)
            End If
            If (Original_CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_CP_Delegacion,String)
            End If
            If (Original_Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Poblacion_Delegacion,String)
            End If
            If (Original_Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Provincia_Delegacion,String)
            End If
            If (Original_EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_EMail_Delegacion,String)
            End If
            If (Original_Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Referencia,String)
            End If
            If (Original_Forma_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Forma_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Forma_Envio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Num_Bultos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_Total_Punto_Verde,Decimal)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_Tarifa_Venta,Decimal)
            If (Original_E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_E_Mail")
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_E_Mail,String)
            End If
            If (Original_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax")
            Else
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Fax,String)
            End If
            If (Original_Fax_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Fax_Delegacion,String)
            End If
            If (Original_Telefono1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1")
            Else
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Telefono1,String)
            End If
            If (Original_Telefono1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Telefono1_Delegacion,String)
            End If
            If (Original_Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2")
            Else
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Telefono2,String)
            End If
            If (Original_Telefono2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Telefono2_Delegacion,String)
            End If
            If (Original_TelefonoMovil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TelefonoMovil")
            Else
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_TelefonoMovil,String)
            End If
            If (Original_TelefonoMovil_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TelefonoMovil_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_TelefonoMovil_Delegacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_Traspasado_Albaran,Boolean)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_Traspasado_Pedido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Total_Beneficio_UPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_Total_Beneficio_PMC,Decimal)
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
