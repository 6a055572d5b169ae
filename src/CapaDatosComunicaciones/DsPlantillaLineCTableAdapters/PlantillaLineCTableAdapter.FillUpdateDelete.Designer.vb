Option Strict Off
Option Explicit On

Namespace DsPlantillaLineCTableAdapters
    
    Partial Public Class PlantillaLineCTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_ComunicacionesConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, Es_envio, ER_semanal, ER_unico, Hora_ini, Hor"& _ 
                "a_fin, Recibir_dia_marcado, Num_dias_anteriores, Intervalo, Fecha_proximoEnvio, P"& _ 
                "endiente, DG_iva, DG_formas_pago, DG_poblaciones, DG_salones, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         DG_clientes, DG_calles, DP_empleado"& _ 
                "s, DP_turnos, DA_art_generales, DA_art_mod, DA_art_alter, DA_art_coef, DA_art_esca"& _ 
                "ndallos, DA_art_preciospactados, DA_art_stock, DA_art_tarifas, DA_departamentos, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         DA_perfiles_term, DA_comentarios, DA_perfiles_com, DA_menus, DA_fastfoods, DA_Maxipant"& _ 
                "allas, DS_familias, DS_Proveedores, CT_teclado, DGes_Agencias, DGes_Marcas, DGes_M"& _ 
                "ediosCobro, DGes_Representantes, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         DGes_Series, DGes_Tarifas, DGes_Tipos_Art"& _ 
                "iculos, DGes_Tipos_Clientes, DGes_Tipos_Remesas, DGes_Zonas, DGes_Zonas_Facturaci"& _ 
                "on, D1, D2, D3, D4, D5, D6, D7, D8, D9, D10, D11, D12, D13, D14, D15, D16, D17, D18, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         D19, D20, D21, D22, D23, D24, D25, D26, D27, D28, D29, D30, D31, Perfiles_Auto, DA_per"& _ 
                "files_mod, DP_RelacionesPublicas, DA_Bonos, DA_Tratamientos, DG_FichaSalud, DG_Pl"& _ 
                "anning, Plantilla_Pedidos, Plantilla_TyC, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Temporada, DA_Sugerencias, DA_Idiomas_Art"& _ 
                "iculos, DA_Packs, DA_ArticulosCartaElectronica, DG_Idiomas_Documento, DA_Perfiles"& _ 
                "Suplementos, DG_Alergenos, RecCompras, RecPedidos, RecControlP, RecComStock, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       "& _ 
                "  RecRegularizaciones, RecTraspasos, RecPedidosCompra, RecFacturasCompra, RecFabricac"& _ 
                "ion, RecVentasTPV, DA_art_alergenos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            PlantillaLineC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPlantillaLineC.PlantillaLineCDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPlantillaLineC.PlantillaLineCDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPlantillaLineC.PlantillaLineCDataTable = New DsPlantillaLineC.PlantillaLineCDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPlantillaLineC.PlantillaLineCDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPlantillaLineC) As Integer
            Return Me.Adapter.Update(dataSet, "PlantillaLineC")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Es_envio As Boolean, ByVal Original_ER_semanal As Boolean, ByVal Original_ER_unico As Boolean, ByVal Original_Hora_ini As Date, ByVal Original_Hora_fin As Date, ByVal Original_Recibir_dia_marcado As Boolean, ByVal Original_Num_dias_anteriores As Decimal, ByVal Original_Intervalo As Decimal, ByVal Original_Fecha_proximoEnvio As Date, ByVal Original_Pendiente As Boolean, ByVal Original_DG_iva As Boolean, ByVal Original_DG_formas_pago As Boolean, ByVal Original_DG_poblaciones As Boolean, ByVal Original_DG_salones As Boolean, ByVal Original_DG_clientes As Boolean, ByVal Original_DG_calles As Boolean, ByVal Original_DP_empleados As Boolean, ByVal Original_DP_turnos As Boolean, ByVal Original_DA_art_generales As Boolean, ByVal Original_DA_art_mod As Integer, ByVal Original_DA_art_alter As Boolean, ByVal Original_DA_art_coef As Boolean, ByVal Original_DA_art_escandallos As Boolean, ByVal Original_DA_art_preciospactados As Boolean, ByVal Original_DA_art_stock As Boolean, ByVal Original_DA_art_tarifas As Boolean, ByVal Original_DA_departamentos As Boolean, ByVal Original_DA_perfiles_term As Boolean, ByVal Original_DA_comentarios As Boolean, ByVal Original_DA_perfiles_com As Boolean, ByVal Original_DA_menus As Boolean, ByVal Original_DA_fastfoods As Boolean, ByVal Original_DA_Maxipantallas As Boolean, ByVal Original_DS_familias As Boolean, ByVal Original_DS_Proveedores As Boolean, ByVal Original_CT_teclado As Boolean, ByVal Original_DGes_Agencias As Boolean, ByVal Original_DGes_Marcas As Boolean, ByVal Original_DGes_MediosCobro As Boolean, ByVal Original_DGes_Representantes As Boolean, ByVal Original_DGes_Series As Boolean, ByVal Original_DGes_Tarifas As Boolean, ByVal Original_DGes_Tipos_Articulos As Boolean, ByVal Original_DGes_Tipos_Clientes As Boolean, ByVal Original_DGes_Tipos_Remesas As Boolean, ByVal Original_DGes_Zonas As Boolean, ByVal Original_DGes_Zonas_Facturacion As Boolean, ByVal Original_D1 As Boolean, ByVal Original_D2 As Boolean, ByVal Original_D3 As Boolean, ByVal Original_D4 As Boolean, ByVal Original_D5 As Boolean, ByVal Original_D6 As Boolean, ByVal Original_D7 As Boolean, ByVal Original_D8 As Boolean, ByVal Original_D9 As Boolean, ByVal Original_D10 As Boolean, ByVal Original_D11 As Boolean, ByVal Original_D12 As Boolean, ByVal Original_D13 As Boolean, ByVal Original_D14 As Boolean, ByVal Original_D15 As Boolean, ByVal Original_D16 As Boolean, ByVal Original_D17 As Boolean, ByVal Original_D18 As Boolean, ByVal Original_D19 As Boolean, ByVal Original_D20 As Boolean, ByVal Original_D21 As Boolean, ByVal Original_D22 As Boolean, ByVal Original_D23 As Boolean, ByVal Original_D24 As Boolean, ByVal Original_D25 As Boolean, ByVal Original_D26 As Boolean, ByVal Original_D27 As Boolean, ByVal Original_D28 As Boolean, ByVal Original_D29 As Boolean, ByVal Original_D30 As Boolean, ByVal Original_D31 As Boolean, ByVal Original_Perfiles_Auto As Boolean, ByVal Original_DA_perfiles_mod As Boolean, ByVal Original_DP_RelacionesPublicas As Boolean, ByVal Original_DA_Bonos As Boolean, ByVal Original_DA_Tratamientos As Boolean, ByVal Original_DG_FichaSalud As Boolean, ByVal Original_DG_Planning As Boolean, ByVal Original_Plantilla_Pedidos As Boolean, ByVal Original_Plantilla_TyC As Boolean, ByVal Original_Temporada As Boolean, ByVal Original_DA_Sugerencias As Boolean, ByVal Original_DA_Idiomas_Articulos As Boolean, ByVal Original_DA_Packs As Boolean, ByVal Original_DA_ArticulosCartaElectronica As Boolean, ByVal Original_DG_Idiomas_Documento As Boolean, ByVal Original_DA_PerfilesSuplementos As Boolean, ByVal Original_DG_Alergenos As Boolean, ByVal Original_RecCompras As Boolean, ByVal Original_RecPedidos As Boolean, ByVal Original_RecControlP As Boolean, ByVal Original_RecComStock As Boolean, ByVal Original_RecRegularizaciones As Boolean, ByVal Original_RecTraspasos As Boolean, ByVal Original_RecPedidosCompra As Boolean, ByVal Original_RecFacturasCompra As Boolean, ByVal Original_RecFabricacion As Boolean, ByVal Original_RecVentasTPV As Boolean, ByVal Original_DA_art_alergenos As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Es_envio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ER_semanal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ER_unico,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Hora_ini,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Hora_fin,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Recibir_dia_marcado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Num_dias_anteriores,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Intervalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Fecha_proximoEnvio,Date)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Pendiente,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_DG_iva,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_DG_formas_pago,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_DG_poblaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_DG_salones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_DG_clientes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_DG_calles,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_DP_empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_DP_turnos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_DA_art_generales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_DA_art_mod,Integer)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_DA_art_alter,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_DA_art_coef,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_DA_art_escandallos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_DA_art_preciospactados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_DA_art_stock,Boolean)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_DA_art_tarifas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_DA_departamentos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_DA_perfiles_term,Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_DA_comentarios,Boolean)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_DA_perfiles_com,Boolean)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_DA_menus,Boolean)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_DA_fastfoods,Boolean)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_DA_Maxipantallas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_DS_familias,Boolean)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_DS_Proveedores,Boolean)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_CT_teclado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_DGes_Agencias,Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_DGes_Marcas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_DGes_MediosCobro,Boolean)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_DGes_Representantes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_DGes_Series,Boolean)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_DGes_Tarifas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_DGes_Tipos_Articulos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_DGes_Tipos_Clientes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_DGes_Tipos_Remesas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_DGes_Zonas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_DGes_Zonas_Facturacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_D1,Boolean)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_D2,Boolean)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_D3,Boolean)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_D4,Boolean)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_D5,Boolean)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_D6,Boolean)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_D7,Boolean)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_D8,Boolean)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_D9,Boolean)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_D10,Boolean)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_D11,Boolean)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_D12,Boolean)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_D13,Boolean)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_D14,Boolean)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_D15,Boolean)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_D16,Boolean)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_D17,Boolean)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_D18,Boolean)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_D19,Boolean)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_D20,Boolean)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_D21,Boolean)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_D22,Boolean)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_D23,Boolean)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_D24,Boolean)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_D25,Boolean)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_D26,Boolean)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_D27,Boolean)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_D28,Boolean)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_D29,Boolean)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_D30,Boolean)
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_D31,Boolean)
            Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_Perfiles_Auto,Boolean)
            Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_DA_perfiles_mod,Boolean)
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_DP_RelacionesPublicas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_DA_Bonos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_DA_Tratamientos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_DG_FichaSalud,Boolean)
            Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_DG_Planning,Boolean)
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_Plantilla_Pedidos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_Plantilla_TyC,Boolean)
            Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_Temporada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_DA_Sugerencias,Boolean)
            Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_DA_Idiomas_Articulos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_DA_Packs,Boolean)
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_DA_ArticulosCartaElectronica,Boolean)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_DG_Idiomas_Documento,Boolean)
            Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_DA_PerfilesSuplementos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_DG_Alergenos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_RecCompras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_RecPedidos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_RecControlP,Boolean)
            Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_RecComStock,Boolean)
            Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_RecRegularizaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_RecTraspasos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_RecPedidosCompra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_RecFacturasCompra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_RecFabricacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_RecVentasTPV,Boolean)
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_DA_art_alergenos,Boolean)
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
