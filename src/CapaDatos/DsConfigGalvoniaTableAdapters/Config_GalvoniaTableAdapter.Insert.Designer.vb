Option Strict Off
Option Explicit On

Namespace DsConfigGalvoniaTableAdapters
    
    Partial Public Class Config_GalvoniaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Puerto_Serie As Decimal, ByVal Num_Serie_Handy1 As Decimal, ByVal Num_Serie_Handy2 As Decimal, ByVal Num_Serie_Handy3 As Decimal, ByVal Num_Serie_Handy4 As Decimal, ByVal Num_Serie_Handy5 As Decimal, ByVal Num_Serie_Handy6 As Decimal, ByVal Num_Serie_Handy7 As Decimal, ByVal Num_Serie_Handy8 As Decimal, ByVal Num_Serie_Handy9 As Decimal, ByVal Grupo_Obligatorio1 As Decimal, ByVal Grupo_Obligatorio2 As Decimal, ByVal Grupo_Obligatorio3 As Decimal, ByVal Grupo_Obligatorio4 As Decimal, ByVal Grupo_Obligatorio5 As Decimal, ByVal Grupo_Obligatorio6 As Decimal, ByVal Grupo_Obligatorio7 As Decimal, ByVal Grupo_Obligatorio8 As Decimal, ByVal Grupo_Obligatorio9 As Decimal, ByVal Camarero_Obligatorio1 As Decimal, ByVal Camarero_Obligatorio2 As Decimal, ByVal Camarero_Obligatorio3 As Decimal, ByVal Camarero_Obligatorio4 As Decimal, ByVal Camarero_Obligatorio5 As Decimal, ByVal Camarero_Obligatorio6 As Decimal, ByVal Camarero_Obligatorio7 As Decimal, ByVal Camarero_Obligatorio8 As Decimal, ByVal Camarero_Obligatorio9 As Decimal, ByVal Printer_Station1 As Decimal, ByVal Printer_Station2 As Decimal, ByVal Printer_Station3 As Decimal, ByVal Printer_Station4 As Decimal, ByVal Printer_Station5 As Decimal, ByVal Activar_Modo_Demo As Boolean, ByVal G1_Grupo_Activo As Boolean, ByVal G1_Descripcion As String, ByVal G1_Num_Plantilla As Decimal, ByVal G1_Num_Perfil_DepArt As Decimal, ByVal G1_Ticket_Barra As Boolean, ByVal G1_Impresora_TicBarra As Decimal, ByVal G1_Diseno_TicBarra As String, ByVal G1_Impresora_Comprobante_TicBarra As Decimal, ByVal G1_Diseno_Comprobante_TicBarra As String, ByVal G1_Ticket_Mesa As Boolean, ByVal G1_Impresora_TicMesa As Decimal, ByVal G1_Diseno_TicMesa As String, ByVal G1_Impresora_Comprobante_TicMesa As Decimal, ByVal G1_Diseno_Comprobante_TicMesa As String, ByVal G1_Salon1 As Decimal, ByVal G1_Salon2 As Decimal, ByVal G1_Salon3 As Decimal, ByVal G1_Salon4 As Decimal, ByVal G1_Salon5 As Decimal, ByVal G1_Peticion_Comensales As Boolean, ByVal G1_Aplicar_Hora_Feliz As Boolean, ByVal G1_Edicion_Aut_Menu As Boolean, ByVal G1_Edicion_Aut_FastFood As Boolean, ByVal G1_Peticion_Cambio As Boolean, ByVal G2_Grupo_Activo As Boolean, ByVal G2_Descripcion As String, ByVal G2_Num_Plantilla As Decimal, ByVal G2_Num_Perfil_DepArt As Decimal, ByVal G2_Ticket_Barra As Boolean, ByVal G2_Impresora_TicBarra As Decimal, ByVal G2_Diseno_TicBarra As String, ByVal G2_Impresora_Comprobante_TicBarra As Decimal, ByVal G2_Diseno_Comprobante_TicBarra As String, ByVal G2_Ticket_Mesa As Boolean, ByVal G2_Impresora_TicMesa As Decimal, ByVal G2_Diseno_TicMesa As String, ByVal G2_Impresora_Comprobante_TicMesa As Decimal, ByVal G2_Diseno_Comprobante_TicMesa As String, ByVal G2_Salon1 As Decimal, ByVal G2_Salon2 As Decimal, ByVal G2_Salon3 As Decimal, ByVal G2_Salon4 As Decimal, ByVal G2_Salon5 As Decimal, ByVal G2_Peticion_Comensales As Boolean, ByVal G2_Aplicar_Hora_Feliz As Boolean, ByVal G2_Edicion_Aut_Menu As Boolean, ByVal G2_Edicion_Aut_FastFood As Boolean, ByVal G2_Peticion_Cambio As Boolean, ByVal G3_Grupo_Activo As Boolean, ByVal G3_Descripcion As String, ByVal G3_Num_Plantilla As Decimal, ByVal G3_Num_Perfil_DepArt As Decimal, ByVal G3_Ticket_Barra As Boolean, ByVal G3_Impresora_TicBarra As Decimal, ByVal G3_Diseno_TicBarra As String, ByVal G3_Impresora_Comprobante_TicBarra As Decimal, ByVal G3_Diseno_Comprobante_TicBarra As String, ByVal G3_Ticket_Mesa As Boolean, ByVal G3_Impresora_TicMesa As Decimal, ByVal G3_Diseno_TicMesa As String, ByVal G3_Impresora_Comprobante_TicMesa As Decimal, ByVal G3_Diseno_Comprobante_TicMesa As String, ByVal G3_Salon1 As Decimal, ByVal G3_Salon2 As Decimal, ByVal G3_Salon3 As Decimal, ByVal G3_Salon4 As Decimal, ByVal G3_Salon5 As Decimal, ByVal G3_Peticion_Comensales As Boolean, ByVal G3_Aplicar_Hora_Feliz As Boolean, ByVal G3_Edicion_Aut_Menu As Boolean, ByVal G3_Edicion_Aut_FastFood As Boolean, ByVal G3_Peticion_Cambio As Boolean, ByVal ForzadoSol As Boolean, ByVal G1_Modo_Nombres_Largos As Boolean, ByVal G2_Modo_Nombres_Largos As Boolean, ByVal G3_Modo_Nombres_Largos As Boolean, ByVal G1_Visualizar_Nivel_Comandas As Boolean, ByVal G2_Visualizar_Nivel_Comandas As Boolean, ByVal G3_Visualizar_Nivel_Comandas As Boolean, ByVal G1_Pago_Directo As Decimal, ByVal G2_Pago_Directo As Decimal, ByVal G3_Pago_Directo As Decimal, ByVal G1_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal G2_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal G3_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal TipoConexion As Decimal, ByVal G1_Obligatorio_EntrarComensales As Boolean, ByVal G2_Obligatorio_EntrarComensales As Boolean, ByVal G3_Obligatorio_EntrarComensales As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal, Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion, String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Puerto_Serie, Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Num_Serie_Handy1, Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Num_Serie_Handy2, Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Num_Serie_Handy3, Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Num_Serie_Handy4, Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Num_Serie_Handy5, Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Num_Serie_Handy6, Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Num_Serie_Handy7, Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Num_Serie_Handy8, Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Num_Serie_Handy9, Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Grupo_Obligatorio1, Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Grupo_Obligatorio2, Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Grupo_Obligatorio3, Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Grupo_Obligatorio4, Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Grupo_Obligatorio5, Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Grupo_Obligatorio6, Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Grupo_Obligatorio7, Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Grupo_Obligatorio8, Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Grupo_Obligatorio9, Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Camarero_Obligatorio1, Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Camarero_Obligatorio2, Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Camarero_Obligatorio3, Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Camarero_Obligatorio4, Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Camarero_Obligatorio5, Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Camarero_Obligatorio6, Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Camarero_Obligatorio7, Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Camarero_Obligatorio8, Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Camarero_Obligatorio9, Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Printer_Station1, Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Printer_Station2, Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Printer_Station3, Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Printer_Station4, Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Printer_Station5, Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Activar_Modo_Demo, Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(G1_Grupo_Activo, Boolean)
            If (G1_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(G1_Descripcion, String)
            End If
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(G1_Num_Plantilla, Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(G1_Num_Perfil_DepArt, Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(G1_Ticket_Barra, Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(G1_Impresora_TicBarra, Decimal)
            If (G1_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_TicBarra")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(G1_Diseno_TicBarra, String)
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(G1_Impresora_Comprobante_TicBarra, Decimal)
            If (G1_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(G1_Diseno_Comprobante_TicBarra, String)
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(G1_Ticket_Mesa, Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(G1_Impresora_TicMesa, Decimal)
            If (G1_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_TicMesa")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(G1_Diseno_TicMesa, String)
            End If
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(G1_Impresora_Comprobante_TicMesa, Decimal)
            If (G1_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(G1_Diseno_Comprobante_TicMesa, String)
            End If
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(G1_Salon1, Decimal)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(G1_Salon2, Decimal)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(G1_Salon3, Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(G1_Salon4, Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(G1_Salon5, Decimal)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(G1_Peticion_Comensales, Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(G1_Aplicar_Hora_Feliz, Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(G1_Edicion_Aut_Menu, Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(G1_Edicion_Aut_FastFood, Boolean)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(G1_Peticion_Cambio, Boolean)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(G2_Grupo_Activo, Boolean)
            If (G2_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G2_Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(G2_Descripcion, String)
            End If
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(G2_Num_Plantilla, Decimal)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(G2_Num_Perfil_DepArt, Decimal)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(G2_Ticket_Barra, Boolean)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(G2_Impresora_TicBarra, Decimal)
            If (G2_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G2_Diseno_TicBarra")
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(G2_Diseno_TicBarra, String)
            End If
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(G2_Impresora_Comprobante_TicBarra, Decimal)
            If (G2_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G2_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(G2_Diseno_Comprobante_TicBarra, String)
            End If
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(G2_Ticket_Mesa, Boolean)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(G2_Impresora_TicMesa, Decimal)
            If (G2_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G2_Diseno_TicMesa")
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(G2_Diseno_TicMesa, String)
            End If
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(G2_Impresora_Comprobante_TicMesa, Decimal)
            If (G2_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G2_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(G2_Diseno_Comprobante_TicMesa, String)
            End If
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(G2_Salon1, Decimal)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(G2_Salon2, Decimal)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(G2_Salon3, Decimal)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(G2_Salon4, Decimal)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(G2_Salon5, Decimal)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(G2_Peticion_Comensales, Boolean)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(G2_Aplicar_Hora_Feliz, Boolean)
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(G2_Edicion_Aut_Menu, Boolean)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(G2_Edicion_Aut_FastFood, Boolean)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(G2_Peticion_Cambio, Boolean)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(G3_Grupo_Activo, Boolean)
            If (G3_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G3_Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(G3_Descripcion, String)
            End If
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(G3_Num_Plantilla, Decimal)
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(G3_Num_Perfil_DepArt, Decimal)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(G3_Ticket_Barra, Boolean)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(G3_Impresora_TicBarra, Decimal)
            If (G3_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G3_Diseno_TicBarra")
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(G3_Diseno_TicBarra, String)
            End If
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(G3_Impresora_Comprobante_TicBarra, Decimal)
            If (G3_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G3_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(G3_Diseno_Comprobante_TicBarra, String)
            End If
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(G3_Ticket_Mesa, Boolean)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(G3_Impresora_TicMesa, Decimal)
            If (G3_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G3_Diseno_TicMesa")
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(G3_Diseno_TicMesa, String)
            End If
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(G3_Impresora_Comprobante_TicMesa, Decimal)
            If (G3_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G3_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(G3_Diseno_Comprobante_TicMesa, String)
            End If
            Me.Adapter.InsertCommand.Parameters(98).Value = CType(G3_Salon1, Decimal)
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(G3_Salon2, Decimal)
            Me.Adapter.InsertCommand.Parameters(100).Value = CType(G3_Salon3, Decimal)
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(G3_Salon4, Decimal)
            Me.Adapter.InsertCommand.Parameters(102).Value = CType(G3_Salon5, Decimal)
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(G3_Peticion_Comensales, Boolean)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(G3_Aplicar_Hora_Feliz, Boolean)
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(G3_Edicion_Aut_Menu, Boolean)
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(G3_Edicion_Aut_FastFood, Boolean)
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(G3_Peticion_Cambio, Boolean)
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(ForzadoSol, Boolean)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(G1_Modo_Nombres_Largos, Boolean)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(G2_Modo_Nombres_Largos, Boolean)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(G3_Modo_Nombres_Largos, Boolean)
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(G1_Visualizar_Nivel_Comandas, Boolean)
            Me.Adapter.InsertCommand.Parameters(113).Value = CType(G2_Visualizar_Nivel_Comandas, Boolean)
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(G3_Visualizar_Nivel_Comandas, Boolean)
            Me.Adapter.InsertCommand.Parameters(115).Value = CType(G1_Pago_Directo, Decimal)
            Me.Adapter.InsertCommand.Parameters(116).Value = CType(G2_Pago_Directo, Decimal)
            Me.Adapter.InsertCommand.Parameters(117).Value = CType(G3_Pago_Directo, Decimal)
            Me.Adapter.InsertCommand.Parameters(118).Value = CType(G1_No_Permitir_Cambio_Empleado_Por_Operacion, Boolean)
            Me.Adapter.InsertCommand.Parameters(119).Value = CType(G2_No_Permitir_Cambio_Empleado_Por_Operacion, Boolean)
            Me.Adapter.InsertCommand.Parameters(120).Value = CType(G3_No_Permitir_Cambio_Empleado_Por_Operacion, Boolean)
            Me.Adapter.InsertCommand.Parameters(121).Value = CType(TipoConexion, Decimal)
            Me.Adapter.InsertCommand.Parameters(122).Value = CType(G1_Obligatorio_EntrarComensales, Boolean)
            Me.Adapter.InsertCommand.Parameters(123).Value = CType(G2_Obligatorio_EntrarComensales, Boolean)
            Me.Adapter.InsertCommand.Parameters(124).Value = CType(G3_Obligatorio_EntrarComensales, Boolean)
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
