Option Strict Off
Option Explicit On

Namespace DsConfigGalvoniaTableAdapters
    
    Partial Public Class Config_GalvoniaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Descripcion, Puerto_Serie, Num_Serie_Handy1, Num_Serie_Handy2, Num_Serie_Handy3, Num_Serie_Handy4, Num_Serie_Handy5, Num_Serie_Handy6, Num_Serie_Handy7, Num_Serie_Handy8, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Num_Serie_Handy9, Grupo_Obligatorio1, Grupo_Obligatorio2, Grupo_Obligatorio3, Grupo_Obligatorio4, Grupo_Obligatorio5, Grupo_Obligatorio6, Grupo_Obligatorio7, Grupo_Obligatorio8, Grupo_Obligatorio9, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Camarero_Obligatorio1, Camarero_Obligatorio2, Camarero_Obligatorio3, Camarero_Obligatorio4, Camarero_Obligatorio5, Camarero_Obligatorio6, Camarero_Obligatorio7, Camarero_Obligatorio8, Camarero_Obligatorio9, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Printer_Station1, Printer_Station2, Printer_Station3, Printer_Station4, Printer_Station5, Activar_Modo_Demo, G1_Grupo_Activo, G1_Descripcion, G1_Num_Plantilla, G1_Num_Perfil_DepArt, G1_Ticket_Barra, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         G1_Impresora_TicBarra, G1_Diseno_TicBarra, G1_Impresora_Comprobante_TicBarra, G1_Diseno_Comprobante_TicBarra, G1_Ticket_Mesa, G1_Impresora_TicMesa, G1_Diseno_TicMesa, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         G1_Impresora_Comprobante_TicMesa, G1_Diseno_Comprobante_TicMesa, G1_Salon1, G1_Salon2, G1_Salon3, G1_Salon4, G1_Salon5, G1_Peticion_Comensales, G1_Aplicar_Hora_Feliz, G1_Edicion_Aut_Menu, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         G1_Edicion_Aut_FastFood, G1_Peticion_Cambio, G2_Grupo_Activo, G2_Descripcion, G2_Num_Plantilla, G2_Num_Perfil_DepArt, G2_Ticket_Barra, G2_Impresora_TicBarra, G2_Diseno_TicBarra, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         G2_Impresora_Comprobante_TicBarra, G2_Diseno_Comprobante_TicBarra, G2_Ticket_Mesa, G2_Impresora_TicMesa, G2_Diseno_TicMesa, G2_Impresora_Comprobante_TicMesa, G2_Diseno_Comprobante_TicMesa, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         G2_Salon1, G2_Salon2, G2_Salon3, G2_Salon4, G2_Salon5, G2_Peticion_Comensales, G2_Aplicar_Hora_Feliz, G2_Edicion_Aut_Menu, G2_Edicion_Aut_FastFood, G2_Peticion_Cambio, G3_Grupo_Activo, G3_Descripcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         G3_Num_Plantilla, G3_Num_Perfil_DepArt, G3_Ticket_Barra, G3_Impresora_TicBarra, G3_Diseno_TicBarra, G3_Impresora_Comprobante_TicBarra, G3_Diseno_Comprobante_TicBarra, G3_Ticket_Mesa, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         G3_Impresora_TicMesa, G3_Diseno_TicMesa, G3_Impresora_Comprobante_TicMesa, G3_Diseno_Comprobante_TicMesa, G3_Salon1, G3_Salon2, G3_Salon3, G3_Salon4, G3_Salon5, G3_Peticion_Comensales, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         G3_Aplicar_Hora_Feliz, G3_Edicion_Aut_Menu, G3_Edicion_Aut_FastFood, G3_Peticion_Cambio, ForzadoSol, G1_Modo_Nombres_Largos, G2_Modo_Nombres_Largos, G3_Modo_Nombres_Largos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         G1_Visualizar_Nivel_Comandas, G2_Visualizar_Nivel_Comandas, G3_Visualizar_Nivel_Comandas, G1_Pago_Directo, G2_Pago_Directo, G3_Pago_Directo, G1_No_Permitir_Cambio_Empleado_Por_Operacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         G2_No_Permitir_Cambio_Empleado_Por_Operacion, G3_No_Permitir_Cambio_Empleado_Por_Operacion, TipoConexion, G1_Obligatorio_EntrarComensales, G2_Obligatorio_EntrarComensales, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         G3_Obligatorio_EntrarComensales"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Config_Galvonia"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As DsConfigGalvonia.Config_GalvoniaDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As DsConfigGalvonia.Config_GalvoniaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigGalvonia.Config_GalvoniaDataTable = New DsConfigGalvonia.Config_GalvoniaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As DsConfigGalvonia.Config_GalvoniaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As DsConfigGalvonia) As Integer
            Return Me.Adapter.Update(dataSet, "Config_Galvonia")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete( _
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
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Puerto_Serie,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Num_Serie_Handy1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Num_Serie_Handy2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Num_Serie_Handy3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Num_Serie_Handy4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Num_Serie_Handy5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Num_Serie_Handy6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Num_Serie_Handy7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Num_Serie_Handy8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Num_Serie_Handy9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Grupo_Obligatorio1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Grupo_Obligatorio2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Grupo_Obligatorio3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Grupo_Obligatorio4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Grupo_Obligatorio5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Grupo_Obligatorio6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Grupo_Obligatorio7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Grupo_Obligatorio8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Grupo_Obligatorio9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Camarero_Obligatorio1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Camarero_Obligatorio2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Camarero_Obligatorio3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Camarero_Obligatorio4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Camarero_Obligatorio5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Camarero_Obligatorio6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Camarero_Obligatorio7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Camarero_Obligatorio8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Camarero_Obligatorio9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Printer_Station1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Printer_Station2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Printer_Station3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Printer_Station4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Printer_Station5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Activar_Modo_Demo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_G1_Grupo_Activo,Boolean)
            If (Original_G1_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_G1_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_G1_Num_Plantilla,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_G1_Num_Perfil_DepArt,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_G1_Ticket_Barra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_G1_Impresora_TicBarra,Decimal)
            If (Original_G1_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_TicBarra")
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_G1_Diseno_TicBarra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_G1_Impresora_Comprobante_TicBarra,Decimal)
            If (Original_G1_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_G1_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_G1_Ticket_Mesa,Boolean)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_G1_Impresora_TicMesa,Decimal)
            If (Original_G1_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_TicMesa")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_G1_Diseno_TicMesa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_G1_Impresora_Comprobante_TicMesa,Decimal)
            If (Original_G1_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_G1_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_G1_Salon1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_G1_Salon2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_G1_Salon3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_G1_Salon4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_G1_Salon5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_G1_Peticion_Comensales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_G1_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_G1_Edicion_Aut_Menu,Boolean)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_G1_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_G1_Peticion_Cambio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_G2_Grupo_Activo,Boolean)
            If (Original_G2_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G2_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_G2_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_G2_Num_Plantilla,Decimal)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_G2_Num_Perfil_DepArt,Decimal)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_G2_Ticket_Barra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_G2_Impresora_TicBarra,Decimal)
            If (Original_G2_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G2_Diseno_TicBarra")
            Else
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_G2_Diseno_TicBarra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_G2_Impresora_Comprobante_TicBarra,Decimal)
            If (Original_G2_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G2_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_G2_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_G2_Ticket_Mesa,Boolean)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_G2_Impresora_TicMesa,Decimal)
            If (Original_G2_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G2_Diseno_TicMesa")
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_G2_Diseno_TicMesa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_G2_Impresora_Comprobante_TicMesa,Decimal)
            If (Original_G2_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G2_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_G2_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_G2_Salon1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_G2_Salon2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_G2_Salon3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_G2_Salon4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_G2_Salon5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_G2_Peticion_Comensales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_G2_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_G2_Edicion_Aut_Menu,Boolean)
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_G2_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_G2_Peticion_Cambio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_G3_Grupo_Activo,Boolean)
            If (Original_G3_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G3_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_G3_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_G3_Num_Plantilla,Decimal)
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_G3_Num_Perfil_DepArt,Decimal)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_G3_Ticket_Barra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_G3_Impresora_TicBarra,Decimal)
            If (Original_G3_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G3_Diseno_TicBarra")
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_G3_Diseno_TicBarra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_G3_Impresora_Comprobante_TicBarra,Decimal)
            If (Original_G3_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G3_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_G3_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_G3_Ticket_Mesa,Boolean)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_G3_Impresora_TicMesa,Decimal)
            If (Original_G3_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G3_Diseno_TicMesa")
            Else
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_G3_Diseno_TicMesa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_G3_Impresora_Comprobante_TicMesa,Decimal)
            If (Original_G3_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G3_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_G3_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_G3_Salon1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_G3_Salon2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_G3_Salon3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_G3_Salon4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_G3_Salon5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_G3_Peticion_Comensales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_G3_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_G3_Edicion_Aut_Menu,Boolean)
            Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_G3_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_G3_Peticion_Cambio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_ForzadoSol,Boolean)
            Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_G1_Modo_Nombres_Largos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_G2_Modo_Nombres_Largos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_G3_Modo_Nombres_Largos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_G1_Visualizar_Nivel_Comandas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_G2_Visualizar_Nivel_Comandas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_G3_Visualizar_Nivel_Comandas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_G1_Pago_Directo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_G2_Pago_Directo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_G3_Pago_Directo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_G1_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_G2_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_G3_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_TipoConexion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_G1_Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_G2_Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_G3_Obligatorio_EntrarComensales,Boolean)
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
