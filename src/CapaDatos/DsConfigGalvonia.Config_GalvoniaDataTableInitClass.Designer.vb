Option Strict Off
Option Explicit On

Partial Public Class DsConfigGalvonia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Config_GalvoniaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_GalvoniaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPuerto_Serie = New Global.System.Data.DataColumn("Puerto_Serie", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto_Serie)
            Me.columnNum_Serie_Handy1 = New Global.System.Data.DataColumn("Num_Serie_Handy1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Handy1)
            Me.columnNum_Serie_Handy2 = New Global.System.Data.DataColumn("Num_Serie_Handy2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Handy2)
            Me.columnNum_Serie_Handy3 = New Global.System.Data.DataColumn("Num_Serie_Handy3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Handy3)
            Me.columnNum_Serie_Handy4 = New Global.System.Data.DataColumn("Num_Serie_Handy4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Handy4)
            Me.columnNum_Serie_Handy5 = New Global.System.Data.DataColumn("Num_Serie_Handy5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Handy5)
            Me.columnNum_Serie_Handy6 = New Global.System.Data.DataColumn("Num_Serie_Handy6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Handy6)
            Me.columnNum_Serie_Handy7 = New Global.System.Data.DataColumn("Num_Serie_Handy7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Handy7)
            Me.columnNum_Serie_Handy8 = New Global.System.Data.DataColumn("Num_Serie_Handy8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Handy8)
            Me.columnNum_Serie_Handy9 = New Global.System.Data.DataColumn("Num_Serie_Handy9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Handy9)
            Me.columnGrupo_Obligatorio1 = New Global.System.Data.DataColumn("Grupo_Obligatorio1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio1)
            Me.columnGrupo_Obligatorio2 = New Global.System.Data.DataColumn("Grupo_Obligatorio2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio2)
            Me.columnGrupo_Obligatorio3 = New Global.System.Data.DataColumn("Grupo_Obligatorio3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio3)
            Me.columnGrupo_Obligatorio4 = New Global.System.Data.DataColumn("Grupo_Obligatorio4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio4)
            Me.columnGrupo_Obligatorio5 = New Global.System.Data.DataColumn("Grupo_Obligatorio5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio5)
            Me.columnGrupo_Obligatorio6 = New Global.System.Data.DataColumn("Grupo_Obligatorio6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio6)
            Me.columnGrupo_Obligatorio7 = New Global.System.Data.DataColumn("Grupo_Obligatorio7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio7)
            Me.columnGrupo_Obligatorio8 = New Global.System.Data.DataColumn("Grupo_Obligatorio8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio8)
            Me.columnGrupo_Obligatorio9 = New Global.System.Data.DataColumn("Grupo_Obligatorio9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio9)
            Me.columnCamarero_Obligatorio1 = New Global.System.Data.DataColumn("Camarero_Obligatorio1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio1)
            Me.columnCamarero_Obligatorio2 = New Global.System.Data.DataColumn("Camarero_Obligatorio2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio2)
            Me.columnCamarero_Obligatorio3 = New Global.System.Data.DataColumn("Camarero_Obligatorio3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio3)
            Me.columnCamarero_Obligatorio4 = New Global.System.Data.DataColumn("Camarero_Obligatorio4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio4)
            Me.columnCamarero_Obligatorio5 = New Global.System.Data.DataColumn("Camarero_Obligatorio5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio5)
            Me.columnCamarero_Obligatorio6 = New Global.System.Data.DataColumn("Camarero_Obligatorio6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio6)
            Me.columnCamarero_Obligatorio7 = New Global.System.Data.DataColumn("Camarero_Obligatorio7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio7)
            Me.columnCamarero_Obligatorio8 = New Global.System.Data.DataColumn("Camarero_Obligatorio8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio8)
            Me.columnCamarero_Obligatorio9 = New Global.System.Data.DataColumn("Camarero_Obligatorio9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio9)
            Me.columnPrinter_Station1 = New Global.System.Data.DataColumn("Printer_Station1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrinter_Station1)
            Me.columnPrinter_Station2 = New Global.System.Data.DataColumn("Printer_Station2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrinter_Station2)
            Me.columnPrinter_Station3 = New Global.System.Data.DataColumn("Printer_Station3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrinter_Station3)
            Me.columnPrinter_Station4 = New Global.System.Data.DataColumn("Printer_Station4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrinter_Station4)
            Me.columnPrinter_Station5 = New Global.System.Data.DataColumn("Printer_Station5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrinter_Station5)
            Me.columnActivar_Modo_Demo = New Global.System.Data.DataColumn("Activar_Modo_Demo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Modo_Demo)
            Me.columnG1_Grupo_Activo = New Global.System.Data.DataColumn("G1_Grupo_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Grupo_Activo)
            Me.columnG1_Num_Plantilla = New Global.System.Data.DataColumn("G1_Num_Plantilla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Num_Plantilla)
            Me.columnG1_Num_Perfil_DepArt = New Global.System.Data.DataColumn("G1_Num_Perfil_DepArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Num_Perfil_DepArt)
            Me.columnG1_Ticket_Barra = New Global.System.Data.DataColumn("G1_Ticket_Barra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Ticket_Barra)
            Me.columnG1_Impresora_TicBarra = New Global.System.Data.DataColumn("G1_Impresora_TicBarra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Impresora_TicBarra)
            Me.columnG1_Diseno_TicBarra = New Global.System.Data.DataColumn("G1_Diseno_TicBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Diseno_TicBarra)
            Me.columnG1_Impresora_Comprobante_TicBarra = New Global.System.Data.DataColumn("G1_Impresora_Comprobante_TicBarra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Impresora_Comprobante_TicBarra)
            Me.columnG1_Diseno_Comprobante_TicBarra = New Global.System.Data.DataColumn("G1_Diseno_Comprobante_TicBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Diseno_Comprobante_TicBarra)
            Me.columnG1_Ticket_Mesa = New Global.System.Data.DataColumn("G1_Ticket_Mesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Ticket_Mesa)
            Me.columnG1_Impresora_TicMesa = New Global.System.Data.DataColumn("G1_Impresora_TicMesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Impresora_TicMesa)
            Me.columnG1_Diseno_TicMesa = New Global.System.Data.DataColumn("G1_Diseno_TicMesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Diseno_TicMesa)
            Me.columnG1_Impresora_Comprobante_TicMesa = New Global.System.Data.DataColumn("G1_Impresora_Comprobante_TicMesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Impresora_Comprobante_TicMesa)
            Me.columnG1_Diseno_Comprobante_TicMesa = New Global.System.Data.DataColumn("G1_Diseno_Comprobante_TicMesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Diseno_Comprobante_TicMesa)
            Me.columnG1_Salon1 = New Global.System.Data.DataColumn("G1_Salon1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Salon1)
            Me.columnG1_Salon2 = New Global.System.Data.DataColumn("G1_Salon2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Salon2)
            Me.columnG1_Salon3 = New Global.System.Data.DataColumn("G1_Salon3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Salon3)
            Me.columnG1_Salon4 = New Global.System.Data.DataColumn("G1_Salon4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Salon4)
            Me.columnG1_Salon5 = New Global.System.Data.DataColumn("G1_Salon5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Salon5)
            Me.columnG1_Peticion_Comensales = New Global.System.Data.DataColumn("G1_Peticion_Comensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Peticion_Comensales)
            Me.columnG1_Aplicar_Hora_Feliz = New Global.System.Data.DataColumn("G1_Aplicar_Hora_Feliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Aplicar_Hora_Feliz)
            Me.columnG1_Edicion_Aut_Menu = New Global.System.Data.DataColumn("G1_Edicion_Aut_Menu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Edicion_Aut_Menu)
            Me.columnG1_Edicion_Aut_FastFood = New Global.System.Data.DataColumn("G1_Edicion_Aut_FastFood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Edicion_Aut_FastFood)
            Me.columnG1_Peticion_Cambio = New Global.System.Data.DataColumn("G1_Peticion_Cambio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Peticion_Cambio)
            Me.columnG2_Grupo_Activo = New Global.System.Data.DataColumn("G2_Grupo_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Grupo_Activo)
            Me.columnG2_Num_Plantilla = New Global.System.Data.DataColumn("G2_Num_Plantilla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Num_Plantilla)
            Me.columnG2_Num_Perfil_DepArt = New Global.System.Data.DataColumn("G2_Num_Perfil_DepArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Num_Perfil_DepArt)
            Me.columnG2_Ticket_Barra = New Global.System.Data.DataColumn("G2_Ticket_Barra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Ticket_Barra)
            Me.columnG2_Impresora_TicBarra = New Global.System.Data.DataColumn("G2_Impresora_TicBarra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Impresora_TicBarra)
            Me.columnG2_Diseno_TicBarra = New Global.System.Data.DataColumn("G2_Diseno_TicBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Diseno_TicBarra)
            Me.columnG2_Impresora_Comprobante_TicBarra = New Global.System.Data.DataColumn("G2_Impresora_Comprobante_TicBarra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Impresora_Comprobante_TicBarra)
            Me.columnG2_Diseno_Comprobante_TicBarra = New Global.System.Data.DataColumn("G2_Diseno_Comprobante_TicBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Diseno_Comprobante_TicBarra)
            Me.columnG2_Ticket_Mesa = New Global.System.Data.DataColumn("G2_Ticket_Mesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Ticket_Mesa)
            Me.columnG2_Impresora_TicMesa = New Global.System.Data.DataColumn("G2_Impresora_TicMesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Impresora_TicMesa)
            Me.columnG2_Diseno_TicMesa = New Global.System.Data.DataColumn("G2_Diseno_TicMesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Diseno_TicMesa)
            Me.columnG2_Impresora_Comprobante_TicMesa = New Global.System.Data.DataColumn("G2_Impresora_Comprobante_TicMesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Impresora_Comprobante_TicMesa)
            Me.columnG2_Diseno_Comprobante_TicMesa = New Global.System.Data.DataColumn("G2_Diseno_Comprobante_TicMesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Diseno_Comprobante_TicMesa)
            Me.columnG2_Salon1 = New Global.System.Data.DataColumn("G2_Salon1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Salon1)
            Me.columnG2_Salon2 = New Global.System.Data.DataColumn("G2_Salon2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Salon2)
            Me.columnG2_Salon3 = New Global.System.Data.DataColumn("G2_Salon3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Salon3)
            Me.columnG2_Salon4 = New Global.System.Data.DataColumn("G2_Salon4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Salon4)
            Me.columnG2_Salon5 = New Global.System.Data.DataColumn("G2_Salon5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Salon5)
            Me.columnG2_Peticion_Comensales = New Global.System.Data.DataColumn("G2_Peticion_Comensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Peticion_Comensales)
            Me.columnG2_Aplicar_Hora_Feliz = New Global.System.Data.DataColumn("G2_Aplicar_Hora_Feliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Aplicar_Hora_Feliz)
            Me.columnG2_Edicion_Aut_Menu = New Global.System.Data.DataColumn("G2_Edicion_Aut_Menu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Edicion_Aut_Menu)
            Me.columnG2_Edicion_Aut_FastFood = New Global.System.Data.DataColumn("G2_Edicion_Aut_FastFood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Edicion_Aut_FastFood)
            Me.columnG2_Peticion_Cambio = New Global.System.Data.DataColumn("G2_Peticion_Cambio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Peticion_Cambio)
            Me.columnG3_Grupo_Activo = New Global.System.Data.DataColumn("G3_Grupo_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Grupo_Activo)
            Me.columnG3_Num_Plantilla = New Global.System.Data.DataColumn("G3_Num_Plantilla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Num_Plantilla)
            Me.columnG3_Num_Perfil_DepArt = New Global.System.Data.DataColumn("G3_Num_Perfil_DepArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Num_Perfil_DepArt)
            Me.columnG3_Ticket_Barra = New Global.System.Data.DataColumn("G3_Ticket_Barra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Ticket_Barra)
            Me.columnG3_Impresora_TicBarra = New Global.System.Data.DataColumn("G3_Impresora_TicBarra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Impresora_TicBarra)
            Me.columnG3_Diseno_TicBarra = New Global.System.Data.DataColumn("G3_Diseno_TicBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Diseno_TicBarra)
            Me.columnG3_Impresora_Comprobante_TicBarra = New Global.System.Data.DataColumn("G3_Impresora_Comprobante_TicBarra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Impresora_Comprobante_TicBarra)
            Me.columnG3_Diseno_Comprobante_TicBarra = New Global.System.Data.DataColumn("G3_Diseno_Comprobante_TicBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Diseno_Comprobante_TicBarra)
            Me.columnG3_Ticket_Mesa = New Global.System.Data.DataColumn("G3_Ticket_Mesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Ticket_Mesa)
            Me.columnG3_Impresora_TicMesa = New Global.System.Data.DataColumn("G3_Impresora_TicMesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Impresora_TicMesa)
            Me.columnG3_Diseno_TicMesa = New Global.System.Data.DataColumn("G3_Diseno_TicMesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Diseno_TicMesa)
            Me.columnG3_Impresora_Comprobante_TicMesa = New Global.System.Data.DataColumn("G3_Impresora_Comprobante_TicMesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Impresora_Comprobante_TicMesa)
            Me.columnG3_Diseno_Comprobante_TicMesa = New Global.System.Data.DataColumn("G3_Diseno_Comprobante_TicMesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Diseno_Comprobante_TicMesa)
            Me.columnG3_Salon1 = New Global.System.Data.DataColumn("G3_Salon1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Salon1)
            Me.columnG3_Salon2 = New Global.System.Data.DataColumn("G3_Salon2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Salon2)
            Me.columnG3_Salon3 = New Global.System.Data.DataColumn("G3_Salon3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Salon3)
            Me.columnG3_Salon4 = New Global.System.Data.DataColumn("G3_Salon4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Salon4)
            Me.columnG3_Salon5 = New Global.System.Data.DataColumn("G3_Salon5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Salon5)
            Me.columnG3_Peticion_Comensales = New Global.System.Data.DataColumn("G3_Peticion_Comensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Peticion_Comensales)
            Me.columnG3_Aplicar_Hora_Feliz = New Global.System.Data.DataColumn("G3_Aplicar_Hora_Feliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Aplicar_Hora_Feliz)
            Me.columnG3_Edicion_Aut_Menu = New Global.System.Data.DataColumn("G3_Edicion_Aut_Menu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Edicion_Aut_Menu)
            Me.columnG3_Edicion_Aut_FastFood = New Global.System.Data.DataColumn("G3_Edicion_Aut_FastFood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Edicion_Aut_FastFood)
            Me.columnG3_Peticion_Cambio = New Global.System.Data.DataColumn("G3_Peticion_Cambio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Peticion_Cambio)
            Me.columnForzadoSol = New Global.System.Data.DataColumn("ForzadoSol", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForzadoSol)
            Me.columnG1_Descripcion = New Global.System.Data.DataColumn("G1_Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Descripcion)
            Me.columnG2_Descripcion = New Global.System.Data.DataColumn("G2_Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Descripcion)
            Me.columnG3_Descripcion = New Global.System.Data.DataColumn("G3_Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Descripcion)
            Me.columnG1_Modo_Nombres_Largos = New Global.System.Data.DataColumn("G1_Modo_Nombres_Largos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Modo_Nombres_Largos)
            Me.columnG2_Modo_Nombres_Largos = New Global.System.Data.DataColumn("G2_Modo_Nombres_Largos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Modo_Nombres_Largos)
            Me.columnG3_Modo_Nombres_Largos = New Global.System.Data.DataColumn("G3_Modo_Nombres_Largos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Modo_Nombres_Largos)
            Me.columnG1_Visualizar_Nivel_Comandas = New Global.System.Data.DataColumn("G1_Visualizar_Nivel_Comandas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Visualizar_Nivel_Comandas)
            Me.columnG2_Visualizar_Nivel_Comandas = New Global.System.Data.DataColumn("G2_Visualizar_Nivel_Comandas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Visualizar_Nivel_Comandas)
            Me.columnG3_Visualizar_Nivel_Comandas = New Global.System.Data.DataColumn("G3_Visualizar_Nivel_Comandas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Visualizar_Nivel_Comandas)
            Me.columnG1_Pago_Directo = New Global.System.Data.DataColumn("G1_Pago_Directo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Pago_Directo)
            Me.columnG2_Pago_Directo = New Global.System.Data.DataColumn("G2_Pago_Directo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Pago_Directo)
            Me.columnG3_Pago_Directo = New Global.System.Data.DataColumn("G3_Pago_Directo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Pago_Directo)
            Me.columnG1_No_Permitir_Cambio_Empleado_Por_Operacion = New Global.System.Data.DataColumn("G1_No_Permitir_Cambio_Empleado_Por_Operacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_No_Permitir_Cambio_Empleado_Por_Operacion)
            Me.columnG2_No_Permitir_Cambio_Empleado_Por_Operacion = New Global.System.Data.DataColumn("G2_No_Permitir_Cambio_Empleado_Por_Operacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_No_Permitir_Cambio_Empleado_Por_Operacion)
            Me.columnG3_No_Permitir_Cambio_Empleado_Por_Operacion = New Global.System.Data.DataColumn("G3_No_Permitir_Cambio_Empleado_Por_Operacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_No_Permitir_Cambio_Empleado_Por_Operacion)
            Me.columnTipoConexion = New Global.System.Data.DataColumn("TipoConexion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoConexion)
            Me.columnG1_Obligatorio_EntrarComensales = New Global.System.Data.DataColumn("G1_Obligatorio_EntrarComensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Obligatorio_EntrarComensales)
            Me.columnG2_Obligatorio_EntrarComensales = New Global.System.Data.DataColumn("G2_Obligatorio_EntrarComensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2_Obligatorio_EntrarComensales)
            Me.columnG3_Obligatorio_EntrarComensales = New Global.System.Data.DataColumn("G3_Obligatorio_EntrarComensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3_Obligatorio_EntrarComensales)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnTerminal.Unique = true
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnPuerto_Serie.AllowDBNull = false
            Me.columnNum_Serie_Handy1.AllowDBNull = false
            Me.columnNum_Serie_Handy2.AllowDBNull = false
            Me.columnNum_Serie_Handy3.AllowDBNull = false
            Me.columnNum_Serie_Handy4.AllowDBNull = false
            Me.columnNum_Serie_Handy5.AllowDBNull = false
            Me.columnNum_Serie_Handy6.AllowDBNull = false
            Me.columnNum_Serie_Handy7.AllowDBNull = false
            Me.columnNum_Serie_Handy8.AllowDBNull = false
            Me.columnNum_Serie_Handy9.AllowDBNull = false
            Me.columnGrupo_Obligatorio1.AllowDBNull = false
            Me.columnGrupo_Obligatorio2.AllowDBNull = false
            Me.columnGrupo_Obligatorio3.AllowDBNull = false
            Me.columnGrupo_Obligatorio4.AllowDBNull = false
            Me.columnGrupo_Obligatorio5.AllowDBNull = false
            Me.columnGrupo_Obligatorio6.AllowDBNull = false
            Me.columnGrupo_Obligatorio7.AllowDBNull = false
            Me.columnGrupo_Obligatorio8.AllowDBNull = false
            Me.columnGrupo_Obligatorio9.AllowDBNull = false
            Me.columnCamarero_Obligatorio1.AllowDBNull = false
            Me.columnCamarero_Obligatorio2.AllowDBNull = false
            Me.columnCamarero_Obligatorio3.AllowDBNull = false
            Me.columnCamarero_Obligatorio4.AllowDBNull = false
            Me.columnCamarero_Obligatorio5.AllowDBNull = false
            Me.columnCamarero_Obligatorio6.AllowDBNull = false
            Me.columnCamarero_Obligatorio7.AllowDBNull = false
            Me.columnCamarero_Obligatorio8.AllowDBNull = false
            Me.columnCamarero_Obligatorio9.AllowDBNull = false
            Me.columnPrinter_Station1.AllowDBNull = false
            Me.columnPrinter_Station2.AllowDBNull = false
            Me.columnPrinter_Station3.AllowDBNull = false
            Me.columnPrinter_Station4.AllowDBNull = false
            Me.columnPrinter_Station5.AllowDBNull = false
            Me.columnActivar_Modo_Demo.AllowDBNull = false
            Me.columnG1_Grupo_Activo.AllowDBNull = false
            Me.columnG1_Num_Plantilla.AllowDBNull = false
            Me.columnG1_Num_Perfil_DepArt.AllowDBNull = false
            Me.columnG1_Ticket_Barra.AllowDBNull = false
            Me.columnG1_Impresora_TicBarra.AllowDBNull = false
            Me.columnG1_Diseno_TicBarra.AllowDBNull = false
            Me.columnG1_Diseno_TicBarra.MaxLength = 20
            Me.columnG1_Impresora_Comprobante_TicBarra.AllowDBNull = false
            Me.columnG1_Diseno_Comprobante_TicBarra.AllowDBNull = false
            Me.columnG1_Diseno_Comprobante_TicBarra.MaxLength = 20
            Me.columnG1_Ticket_Mesa.AllowDBNull = false
            Me.columnG1_Impresora_TicMesa.AllowDBNull = false
            Me.columnG1_Diseno_TicMesa.AllowDBNull = false
            Me.columnG1_Diseno_TicMesa.MaxLength = 20
            Me.columnG1_Impresora_Comprobante_TicMesa.AllowDBNull = false
            Me.columnG1_Diseno_Comprobante_TicMesa.AllowDBNull = false
            Me.columnG1_Diseno_Comprobante_TicMesa.MaxLength = 20
            Me.columnG1_Salon1.AllowDBNull = false
            Me.columnG1_Salon2.AllowDBNull = false
            Me.columnG1_Salon3.AllowDBNull = false
            Me.columnG1_Salon4.AllowDBNull = false
            Me.columnG1_Salon5.AllowDBNull = false
            Me.columnG1_Peticion_Comensales.AllowDBNull = false
            Me.columnG1_Aplicar_Hora_Feliz.AllowDBNull = false
            Me.columnG1_Edicion_Aut_Menu.AllowDBNull = false
            Me.columnG1_Edicion_Aut_FastFood.AllowDBNull = false
            Me.columnG1_Peticion_Cambio.AllowDBNull = false
            Me.columnG2_Grupo_Activo.AllowDBNull = false
            Me.columnG2_Num_Plantilla.AllowDBNull = false
            Me.columnG2_Num_Perfil_DepArt.AllowDBNull = false
            Me.columnG2_Ticket_Barra.AllowDBNull = false
            Me.columnG2_Impresora_TicBarra.AllowDBNull = false
            Me.columnG2_Diseno_TicBarra.AllowDBNull = false
            Me.columnG2_Diseno_TicBarra.MaxLength = 20
            Me.columnG2_Impresora_Comprobante_TicBarra.AllowDBNull = false
            Me.columnG2_Diseno_Comprobante_TicBarra.AllowDBNull = false
            Me.columnG2_Diseno_Comprobante_TicBarra.MaxLength = 20
            Me.columnG2_Ticket_Mesa.AllowDBNull = false
            Me.columnG2_Impresora_TicMesa.AllowDBNull = false
            Me.columnG2_Diseno_TicMesa.AllowDBNull = false
            Me.columnG2_Diseno_TicMesa.MaxLength = 20
            Me.columnG2_Impresora_Comprobante_TicMesa.AllowDBNull = false
            Me.columnG2_Diseno_Comprobante_TicMesa.AllowDBNull = false
            Me.columnG2_Diseno_Comprobante_TicMesa.MaxLength = 20
            Me.columnG2_Salon1.AllowDBNull = false
            Me.columnG2_Salon2.AllowDBNull = false
            Me.columnG2_Salon3.AllowDBNull = false
            Me.columnG2_Salon4.AllowDBNull = false
            Me.columnG2_Salon5.AllowDBNull = false
            Me.columnG2_Peticion_Comensales.AllowDBNull = false
            Me.columnG2_Aplicar_Hora_Feliz.AllowDBNull = false
            Me.columnG2_Edicion_Aut_Menu.AllowDBNull = false
            Me.columnG2_Edicion_Aut_FastFood.AllowDBNull = false
            Me.columnG2_Peticion_Cambio.AllowDBNull = false
            Me.columnG3_Grupo_Activo.AllowDBNull = false
            Me.columnG3_Num_Plantilla.AllowDBNull = false
            Me.columnG3_Num_Perfil_DepArt.AllowDBNull = false
            Me.columnG3_Ticket_Barra.AllowDBNull = false
            Me.columnG3_Impresora_TicBarra.AllowDBNull = false
            Me.columnG3_Diseno_TicBarra.AllowDBNull = false
            Me.columnG3_Diseno_TicBarra.MaxLength = 20
            Me.columnG3_Impresora_Comprobante_TicBarra.AllowDBNull = false
            Me.columnG3_Diseno_Comprobante_TicBarra.AllowDBNull = false
            Me.columnG3_Diseno_Comprobante_TicBarra.MaxLength = 20
            Me.columnG3_Ticket_Mesa.AllowDBNull = false
            Me.columnG3_Impresora_TicMesa.AllowDBNull = false
            Me.columnG3_Diseno_TicMesa.AllowDBNull = false
            Me.columnG3_Diseno_TicMesa.MaxLength = 20
            Me.columnG3_Impresora_Comprobante_TicMesa.AllowDBNull = false
            Me.columnG3_Diseno_Comprobante_TicMesa.AllowDBNull = false
            Me.columnG3_Diseno_Comprobante_TicMesa.MaxLength = 20
            Me.columnG3_Salon1.AllowDBNull = false
            Me.columnG3_Salon2.AllowDBNull = false
            Me.columnG3_Salon3.AllowDBNull = false
            Me.columnG3_Salon4.AllowDBNull = false
            Me.columnG3_Salon5.AllowDBNull = false
            Me.columnG3_Peticion_Comensales.AllowDBNull = false
            Me.columnG3_Aplicar_Hora_Feliz.AllowDBNull = false
            Me.columnG3_Edicion_Aut_Menu.AllowDBNull = false
            Me.columnG3_Edicion_Aut_FastFood.AllowDBNull = false
            Me.columnG3_Peticion_Cambio.AllowDBNull = false
            Me.columnForzadoSol.AllowDBNull = false
            Me.columnG1_Descripcion.AllowDBNull = false
            Me.columnG1_Descripcion.MaxLength = 50
            Me.columnG2_Descripcion.AllowDBNull = false
            Me.columnG2_Descripcion.MaxLength = 50
            Me.columnG3_Descripcion.AllowDBNull = false
            Me.columnG3_Descripcion.MaxLength = 50
            Me.columnG1_Modo_Nombres_Largos.AllowDBNull = false
            Me.columnG2_Modo_Nombres_Largos.AllowDBNull = false
            Me.columnG3_Modo_Nombres_Largos.AllowDBNull = false
            Me.columnG1_Visualizar_Nivel_Comandas.AllowDBNull = false
            Me.columnG2_Visualizar_Nivel_Comandas.AllowDBNull = false
            Me.columnG3_Visualizar_Nivel_Comandas.AllowDBNull = false
            Me.columnG1_Pago_Directo.AllowDBNull = false
            Me.columnG2_Pago_Directo.AllowDBNull = false
            Me.columnG3_Pago_Directo.AllowDBNull = false
            Me.columnG1_No_Permitir_Cambio_Empleado_Por_Operacion.AllowDBNull = false
            Me.columnG2_No_Permitir_Cambio_Empleado_Por_Operacion.AllowDBNull = false
            Me.columnG3_No_Permitir_Cambio_Empleado_Por_Operacion.AllowDBNull = false
            Me.columnTipoConexion.AllowDBNull = false
            Me.columnTipoConexion.DefaultValue = CType(0,Decimal)
            Me.columnG1_Obligatorio_EntrarComensales.AllowDBNull = false
            Me.columnG2_Obligatorio_EntrarComensales.AllowDBNull = false
            Me.columnG3_Obligatorio_EntrarComensales.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
