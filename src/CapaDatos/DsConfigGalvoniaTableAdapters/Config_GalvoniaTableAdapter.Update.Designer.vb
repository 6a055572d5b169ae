Namespace DsConfigGalvoniaTableAdapters
    
    Partial Public Class Config_GalvoniaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Terminal As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Puerto_Serie As Decimal,  _
                    ByVal Num_Serie_Handy1 As Decimal,  _
                    ByVal Num_Serie_Handy2 As Decimal,  _
                    ByVal Num_Serie_Handy3 As Decimal,  _
                    ByVal Num_Serie_Handy4 As Decimal,  _
                    ByVal Num_Serie_Handy5 As Decimal,  _
                    ByVal Num_Serie_Handy6 As Decimal,  _
                    ByVal Num_Serie_Handy7 As Decimal,  _
                    ByVal Num_Serie_Handy8 As Decimal,  _
                    ByVal Num_Serie_Handy9 As Decimal,  _
                    ByVal Grupo_Obligatorio1 As Decimal,  _
                    ByVal Grupo_Obligatorio2 As Decimal,  _
                    ByVal Grupo_Obligatorio3 As Decimal,  _
                    ByVal Grupo_Obligatorio4 As Decimal,  _
                    ByVal Grupo_Obligatorio5 As Decimal,  _
                    ByVal Grupo_Obligatorio6 As Decimal,  _
                    ByVal Grupo_Obligatorio7 As Decimal,  _
                    ByVal Grupo_Obligatorio8 As Decimal,  _
                    ByVal Grupo_Obligatorio9 As Decimal,  _
                    ByVal Camarero_Obligatorio1 As Decimal,  _
                    ByVal Camarero_Obligatorio2 As Decimal,  _
                    ByVal Camarero_Obligatorio3 As Decimal,  _
                    ByVal Camarero_Obligatorio4 As Decimal,  _
                    ByVal Camarero_Obligatorio5 As Decimal,  _
                    ByVal Camarero_Obligatorio6 As Decimal,  _
                    ByVal Camarero_Obligatorio7 As Decimal,  _
                    ByVal Camarero_Obligatorio8 As Decimal,  _
                    ByVal Camarero_Obligatorio9 As Decimal,  _
                    ByVal Printer_Station1 As Decimal,  _
                    ByVal Printer_Station2 As Decimal,  _
                    ByVal Printer_Station3 As Decimal,  _
                    ByVal Printer_Station4 As Decimal,  _
                    ByVal Printer_Station5 As Decimal,  _
                    ByVal Activar_Modo_Demo As Boolean,  _
                    ByVal G1_Grupo_Activo As Boolean,  _
                    ByVal G1_Descripcion As String,  _
                    ByVal G1_Num_Plantilla As Decimal,  _
                    ByVal G1_Num_Perfil_DepArt As Decimal,  _
                    ByVal G1_Ticket_Barra As Boolean,  _
                    ByVal G1_Impresora_TicBarra As Decimal,  _
                    ByVal G1_Diseno_TicBarra As String,  _
                    ByVal G1_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal G1_Diseno_Comprobante_TicBarra As String,  _
                    ByVal G1_Ticket_Mesa As Boolean,  _
                    ByVal G1_Impresora_TicMesa As Decimal,  _
                    ByVal G1_Diseno_TicMesa As String,  _
                    ByVal G1_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal G1_Diseno_Comprobante_TicMesa As String,  _
                    ByVal G1_Salon1 As Decimal,  _
                    ByVal G1_Salon2 As Decimal,  _
                    ByVal G1_Salon3 As Decimal,  _
                    ByVal G1_Salon4 As Decimal,  _
                    ByVal G1_Salon5 As Decimal,  _
                    ByVal G1_Peticion_Comensales As Boolean,  _
                    ByVal G1_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal G1_Edicion_Aut_Menu As Boolean,  _
                    ByVal G1_Edicion_Aut_FastFood As Boolean,  _
                    ByVal G1_Peticion_Cambio As Boolean,  _
                    ByVal G2_Grupo_Activo As Boolean,  _
                    ByVal G2_Descripcion As String,  _
                    ByVal G2_Num_Plantilla As Decimal,  _
                    ByVal G2_Num_Perfil_DepArt As Decimal,  _
                    ByVal G2_Ticket_Barra As Boolean,  _
                    ByVal G2_Impresora_TicBarra As Decimal,  _
                    ByVal G2_Diseno_TicBarra As String,  _
                    ByVal G2_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal G2_Diseno_Comprobante_TicBarra As String,  _
                    ByVal G2_Ticket_Mesa As Boolean,  _
                    ByVal G2_Impresora_TicMesa As Decimal,  _
                    ByVal G2_Diseno_TicMesa As String,  _
                    ByVal G2_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal G2_Diseno_Comprobante_TicMesa As String,  _
                    ByVal G2_Salon1 As Decimal,  _
                    ByVal G2_Salon2 As Decimal,  _
                    ByVal G2_Salon3 As Decimal,  _
                    ByVal G2_Salon4 As Decimal,  _
                    ByVal G2_Salon5 As Decimal,  _
                    ByVal G2_Peticion_Comensales As Boolean,  _
                    ByVal G2_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal G2_Edicion_Aut_Menu As Boolean,  _
                    ByVal G2_Edicion_Aut_FastFood As Boolean,  _
                    ByVal G2_Peticion_Cambio As Boolean,  _
                    ByVal G3_Grupo_Activo As Boolean,  _
                    ByVal G3_Descripcion As String,  _
                    ByVal G3_Num_Plantilla As Decimal,  _
                    ByVal G3_Num_Perfil_DepArt As Decimal,  _
                    ByVal G3_Ticket_Barra As Boolean,  _
                    ByVal G3_Impresora_TicBarra As Decimal,  _
                    ByVal G3_Diseno_TicBarra As String,  _
                    ByVal G3_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal G3_Diseno_Comprobante_TicBarra As String,  _
                    ByVal G3_Ticket_Mesa As Boolean,  _
                    ByVal G3_Impresora_TicMesa As Decimal,  _
                    ByVal G3_Diseno_TicMesa As String,  _
                    ByVal G3_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal G3_Diseno_Comprobante_TicMesa As String,  _
                    ByVal G3_Salon1 As Decimal,  _
                    ByVal G3_Salon2 As Decimal,  _
                    ByVal G3_Salon3 As Decimal,  _
                    ByVal G3_Salon4 As Decimal,  _
                    ByVal G3_Salon5 As Decimal,  _
                    ByVal G3_Peticion_Comensales As Boolean,  _
                    ByVal G3_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal G3_Edicion_Aut_Menu As Boolean,  _
                    ByVal G3_Edicion_Aut_FastFood As Boolean,  _
                    ByVal G3_Peticion_Cambio As Boolean,  _
                    ByVal ForzadoSol As Boolean,  _
                    ByVal G1_Modo_Nombres_Largos As Boolean,  _
                    ByVal G2_Modo_Nombres_Largos As Boolean,  _
                    ByVal G3_Modo_Nombres_Largos As Boolean,  _
                    ByVal G1_Visualizar_Nivel_Comandas As Boolean,  _
                    ByVal G2_Visualizar_Nivel_Comandas As Boolean,  _
                    ByVal G3_Visualizar_Nivel_Comandas As Boolean,  _
                    ByVal G1_Pago_Directo As Decimal,  _
                    ByVal G2_Pago_Directo As Decimal,  _
                    ByVal G3_Pago_Directo As Decimal,  _
                    ByVal G1_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean,  _
                    ByVal G2_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean,  _
                    ByVal G3_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean,  _
                    ByVal TipoConexion As Decimal,  _
                    ByVal G1_Obligatorio_EntrarComensales As Boolean,  _
                    ByVal G2_Obligatorio_EntrarComensales As Boolean,  _
                    ByVal G3_Obligatorio_EntrarComensales As Boolean,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Puerto_Serie As Decimal,  _
                    ByVal Original_Num_Serie_Handy1 As Decimal,  _
                    ByVal Original_Num_Serie_Handy2 As Decimal,  _
                    ByVal Original_Num_Serie_Handy3 As Decimal,  _
                    ByVal Original_Num_Serie_Handy4 As Decimal,  _
                    ByVal Original_Num_Serie_Handy5 As Decimal,  _
                    ByVal Original_Num_Serie_Handy6 As Decimal,  _
                    ByVal Original_Num_Serie_Handy7 As Decimal,  _
                    ByVal Original_Num_Serie_Handy8 As Decimal,  _
                    ByVal Original_Num_Serie_Handy9 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio1 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio2 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio3 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio4 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio5 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio6 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio7 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio8 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio9 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio1 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio2 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio3 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio4 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio5 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio6 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio7 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio8 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio9 As Decimal,  _
                    ByVal Original_Printer_Station1 As Decimal,  _
                    ByVal Original_Printer_Station2 As Decimal,  _
                    ByVal Original_Printer_Station3 As Decimal,  _
                    ByVal Original_Printer_Station4 As Decimal,  _
                    ByVal Original_Printer_Station5 As Decimal,  _
                    ByVal Original_Activar_Modo_Demo As Boolean,  _
                    ByVal Original_G1_Grupo_Activo As Boolean,  _
                    ByVal Original_G1_Descripcion As String,  _
                    ByVal Original_G1_Num_Plantilla As Decimal,  _
                    ByVal Original_G1_Num_Perfil_DepArt As Decimal,  _
                    ByVal Original_G1_Ticket_Barra As Boolean,  _
                    ByVal Original_G1_Impresora_TicBarra As Decimal,  _
                    ByVal Original_G1_Diseno_TicBarra As String,  _
                    ByVal Original_G1_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal Original_G1_Diseno_Comprobante_TicBarra As String,  _
                    ByVal Original_G1_Ticket_Mesa As Boolean,  _
                    ByVal Original_G1_Impresora_TicMesa As Decimal,  _
                    ByVal Original_G1_Diseno_TicMesa As String,  _
                    ByVal Original_G1_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal Original_G1_Diseno_Comprobante_TicMesa As String,  _
                    ByVal Original_G1_Salon1 As Decimal,  _
                    ByVal Original_G1_Salon2 As Decimal,  _
                    ByVal Original_G1_Salon3 As Decimal,  _
                    ByVal Original_G1_Salon4 As Decimal,  _
                    ByVal Original_G1_Salon5 As Decimal,  _
                    ByVal Original_G1_Peticion_Comensales As Boolean,  _
                    ByVal Original_G1_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal Original_G1_Edicion_Aut_Menu As Boolean,  _
                    ByVal Original_G1_Edicion_Aut_FastFood As Boolean,  _
                    ByVal Original_G1_Peticion_Cambio As Boolean,  _
                    ByVal Original_G2_Grupo_Activo As Boolean,  _
                    ByVal Original_G2_Descripcion As String,  _
                    ByVal Original_G2_Num_Plantilla As Decimal,  _
                    ByVal Original_G2_Num_Perfil_DepArt As Decimal,  _
                    ByVal Original_G2_Ticket_Barra As Boolean,  _
                    ByVal Original_G2_Impresora_TicBarra As Decimal,  _
                    ByVal Original_G2_Diseno_TicBarra As String,  _
                    ByVal Original_G2_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal Original_G2_Diseno_Comprobante_TicBarra As String,  _
                    ByVal Original_G2_Ticket_Mesa As Boolean,  _
                    ByVal Original_G2_Impresora_TicMesa As Decimal,  _
                    ByVal Original_G2_Diseno_TicMesa As String,  _
                    ByVal Original_G2_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal Original_G2_Diseno_Comprobante_TicMesa As String,  _
                    ByVal Original_G2_Salon1 As Decimal,  _
                    ByVal Original_G2_Salon2 As Decimal,  _
                    ByVal Original_G2_Salon3 As Decimal,  _
                    ByVal Original_G2_Salon4 As Decimal,  _
                    ByVal Original_G2_Salon5 As Decimal,  _
                    ByVal Original_G2_Peticion_Comensales As Boolean,  _
                    ByVal Original_G2_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal Original_G2_Edicion_Aut_Menu As Boolean,  _
                    ByVal Original_G2_Edicion_Aut_FastFood As Boolean,  _
                    ByVal Original_G2_Peticion_Cambio As Boolean,  _
                    ByVal Original_G3_Grupo_Activo As Boolean,  _
                    ByVal Original_G3_Descripcion As String,  _
                    ByVal Original_G3_Num_Plantilla As Decimal,  _
                    ByVal Original_G3_Num_Perfil_DepArt As Decimal,  _
                    ByVal Original_G3_Ticket_Barra As Boolean,  _
                    ByVal Original_G3_Impresora_TicBarra As Decimal,  _
                    ByVal Original_G3_Diseno_TicBarra As String,  _
                    ByVal Original_G3_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal Original_G3_Diseno_Comprobante_TicBarra As String,  _
                    ByVal Original_G3_Ticket_Mesa As Boolean,  _
                    ByVal Original_G3_Impresora_TicMesa As Decimal,  _
                    ByVal Original_G3_Diseno_TicMesa As String,  _
                    ByVal Original_G3_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal Original_G3_Diseno_Comprobante_TicMesa As String,  _
                    ByVal Original_G3_Salon1 As Decimal,  _
                    ByVal Original_G3_Salon2 As Decimal,  _
                    ByVal Original_G3_Salon3 As Decimal,  _
                    ByVal Original_G3_Salon4 As Decimal,  _
                    ByVal Original_G3_Salon5 As Decimal,  _
                    ByVal Original_G3_Peticion_Comensales As Boolean,  _
                    ByVal Original_G3_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal Original_G3_Edicion_Aut_Menu As Boolean,  _
                    ByVal Original_G3_Edicion_Aut_FastFood As Boolean,  _
                    ByVal Original_G3_Peticion_Cambio As Boolean,  _
                    ByVal Original_ForzadoSol As Boolean,  _
                    ByVal Original_G1_Modo_Nombres_Largos As Boolean,  _
                    ByVal Original_G2_Modo_Nombres_Largos As Boolean,  _
                    ByVal Original_G3_Modo_Nombres_Largos As Boolean,  _
                    ByVal Original_G1_Visualizar_Nivel_Comandas As Boolean,  _
                    ByVal Original_G2_Visualizar_Nivel_Comandas As Boolean,  _
                    ByVal Original_G3_Visualizar_Nivel_Comandas As Boolean,  _
                    ByVal Original_G1_Pago_Directo As Decimal,  _
                    ByVal Original_G2_Pago_Directo As Decimal,  _
                    ByVal Original_G3_Pago_Directo As Decimal,  _
                    ByVal Original_G1_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean,  _
                    ByVal Original_G2_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean,  _
                    ByVal Original_G3_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean,  _
                    ByVal Original_TipoConexion As Decimal,  _
                    ByVal Original_G1_Obligatorio_EntrarComensales As Boolean,  _
                    ByVal Original_G2_Obligatorio_EntrarComensales As Boolean,  _
                    ByVal Original_G3_Obligatorio_EntrarComensales As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Puerto_Serie,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Num_Serie_Handy1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Num_Serie_Handy2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Num_Serie_Handy3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Num_Serie_Handy4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Num_Serie_Handy5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Num_Serie_Handy6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Num_Serie_Handy7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Num_Serie_Handy8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Num_Serie_Handy9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Grupo_Obligatorio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Grupo_Obligatorio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Grupo_Obligatorio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Grupo_Obligatorio4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Grupo_Obligatorio5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Grupo_Obligatorio6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Grupo_Obligatorio7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Grupo_Obligatorio8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Grupo_Obligatorio9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Camarero_Obligatorio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Camarero_Obligatorio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Camarero_Obligatorio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Camarero_Obligatorio4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Camarero_Obligatorio5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Camarero_Obligatorio6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Camarero_Obligatorio7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Camarero_Obligatorio8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Camarero_Obligatorio9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Printer_Station1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Printer_Station2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Printer_Station3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Printer_Station4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Printer_Station5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Activar_Modo_Demo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(G1_Grupo_Activo,Boolean)
            If (G1_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(G1_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(G1_Num_Plantilla,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(G1_Num_Perfil_DepArt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(G1_Ticket_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(G1_Impresora_TicBarra,Decimal)
            If (G1_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(G1_Diseno_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(G1_Impresora_Comprobante_TicBarra,Decimal)
            If (G1_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(G1_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(G1_Ticket_Mesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(G1_Impresora_TicMesa,Decimal)
            If (G1_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(G1_Diseno_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(G1_Impresora_Comprobante_TicMesa,Decimal)
            If (G1_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(G1_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(G1_Salon1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(G1_Salon2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(G1_Salon3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(G1_Salon4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(G1_Salon5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(G1_Peticion_Comensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(G1_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(G1_Edicion_Aut_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(G1_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(G1_Peticion_Cambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(G2_Grupo_Activo,Boolean)
            If (G2_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G2_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(G2_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(G2_Num_Plantilla,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(G2_Num_Perfil_DepArt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(G2_Ticket_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(G2_Impresora_TicBarra,Decimal)
            If (G2_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G2_Diseno_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(G2_Diseno_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(G2_Impresora_Comprobante_TicBarra,Decimal)
            If (G2_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G2_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(G2_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(G2_Ticket_Mesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(G2_Impresora_TicMesa,Decimal)
            If (G2_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G2_Diseno_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(G2_Diseno_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(G2_Impresora_Comprobante_TicMesa,Decimal)
            If (G2_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G2_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(G2_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(G2_Salon1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(G2_Salon2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(G2_Salon3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(G2_Salon4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(G2_Salon5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(G2_Peticion_Comensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(G2_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(G2_Edicion_Aut_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(G2_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(G2_Peticion_Cambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(G3_Grupo_Activo,Boolean)
            If (G3_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G3_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(G3_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(G3_Num_Plantilla,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(G3_Num_Perfil_DepArt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(G3_Ticket_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(G3_Impresora_TicBarra,Decimal)
            If (G3_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G3_Diseno_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(G3_Diseno_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(G3_Impresora_Comprobante_TicBarra,Decimal)
            If (G3_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G3_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(G3_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(G3_Ticket_Mesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(G3_Impresora_TicMesa,Decimal)
            If (G3_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G3_Diseno_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(G3_Diseno_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(G3_Impresora_Comprobante_TicMesa,Decimal)
            If (G3_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G3_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(G3_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(G3_Salon1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(G3_Salon2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(G3_Salon3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(G3_Salon4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(G3_Salon5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(G3_Peticion_Comensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(G3_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(G3_Edicion_Aut_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(G3_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(G3_Peticion_Cambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(ForzadoSol,Boolean)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(G1_Modo_Nombres_Largos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(G2_Modo_Nombres_Largos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(G3_Modo_Nombres_Largos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(G1_Visualizar_Nivel_Comandas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(G2_Visualizar_Nivel_Comandas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(G3_Visualizar_Nivel_Comandas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(G1_Pago_Directo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(G2_Pago_Directo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(G3_Pago_Directo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(G1_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(G2_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(G3_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(TipoConexion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(G1_Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(G2_Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(G3_Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Puerto_Serie,Decimal)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Num_Serie_Handy1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Num_Serie_Handy2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Num_Serie_Handy3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Num_Serie_Handy4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Num_Serie_Handy5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Num_Serie_Handy6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Num_Serie_Handy7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Num_Serie_Handy8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Num_Serie_Handy9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Grupo_Obligatorio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Grupo_Obligatorio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Grupo_Obligatorio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Grupo_Obligatorio4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Grupo_Obligatorio5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Grupo_Obligatorio6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Grupo_Obligatorio7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Grupo_Obligatorio8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Grupo_Obligatorio9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Camarero_Obligatorio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Camarero_Obligatorio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Camarero_Obligatorio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_Camarero_Obligatorio4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Camarero_Obligatorio5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Camarero_Obligatorio6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Camarero_Obligatorio7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Camarero_Obligatorio8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Camarero_Obligatorio9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Printer_Station1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Printer_Station2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Printer_Station3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Printer_Station4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Printer_Station5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Activar_Modo_Demo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_G1_Grupo_Activo,Boolean)
            If (Original_G1_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_G1_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_G1_Num_Plantilla,Decimal)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_G1_Num_Perfil_DepArt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_G1_Ticket_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_G1_Impresora_TicBarra,Decimal)
            If (Original_G1_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_G1_Diseno_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_G1_Impresora_Comprobante_TicBarra,Decimal)
            If (Original_G1_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_G1_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_G1_Ticket_Mesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_G1_Impresora_TicMesa,Decimal)
            If (Original_G1_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_G1_Diseno_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_G1_Impresora_Comprobante_TicMesa,Decimal)
            If (Original_G1_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_G1_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_G1_Salon1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_G1_Salon2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_G1_Salon3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_G1_Salon4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_G1_Salon5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_G1_Peticion_Comensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_G1_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_G1_Edicion_Aut_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_G1_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_G1_Peticion_Cambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_G2_Grupo_Activo,Boolean)
            If (Original_G2_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G2_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_G2_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_G2_Num_Plantilla,Decimal)
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_G2_Num_Perfil_DepArt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_G2_Ticket_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_G2_Impresora_TicBarra,Decimal)
            If (Original_G2_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G2_Diseno_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_G2_Diseno_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_G2_Impresora_Comprobante_TicBarra,Decimal)
            If (Original_G2_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G2_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_G2_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_G2_Ticket_Mesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_G2_Impresora_TicMesa,Decimal)
            If (Original_G2_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G2_Diseno_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_G2_Diseno_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_G2_Impresora_Comprobante_TicMesa,Decimal)
            If (Original_G2_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G2_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_G2_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_G2_Salon1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_G2_Salon2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_G2_Salon3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_G2_Salon4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_G2_Salon5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_G2_Peticion_Comensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_G2_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_G2_Edicion_Aut_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_G2_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_G2_Peticion_Cambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_G3_Grupo_Activo,Boolean)
            If (Original_G3_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G3_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_G3_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_G3_Num_Plantilla,Decimal)
            Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_G3_Num_Perfil_DepArt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_G3_Ticket_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_G3_Impresora_TicBarra,Decimal)
            If (Original_G3_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G3_Diseno_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_G3_Diseno_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_G3_Impresora_Comprobante_TicBarra,Decimal)
            If (Original_G3_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G3_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_G3_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_G3_Ticket_Mesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_G3_Impresora_TicMesa,Decimal)
            If (Original_G3_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G3_Diseno_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_G3_Diseno_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_G3_Impresora_Comprobante_TicMesa,Decimal)
            If (Original_G3_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G3_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_G3_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_G3_Salon1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_G3_Salon2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_G3_Salon3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_G3_Salon4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_G3_Salon5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_G3_Peticion_Comensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_G3_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_G3_Edicion_Aut_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_G3_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_G3_Peticion_Cambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_ForzadoSol,Boolean)
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_G1_Modo_Nombres_Largos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_G2_Modo_Nombres_Largos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_G3_Modo_Nombres_Largos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_G1_Visualizar_Nivel_Comandas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_G2_Visualizar_Nivel_Comandas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_G3_Visualizar_Nivel_Comandas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_G1_Pago_Directo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_G2_Pago_Directo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_G3_Pago_Directo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_G1_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_G2_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_G3_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_TipoConexion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_G1_Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_G2_Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_G3_Obligatorio_EntrarComensales,Boolean)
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
