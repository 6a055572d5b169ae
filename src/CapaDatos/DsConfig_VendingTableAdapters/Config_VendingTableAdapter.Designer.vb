Namespace DsConfig_VendingTableAdapters
    
    Partial Public Class Config_VendingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Descripcion As String, ByVal Original_Num_Perfil As Decimal, ByVal Original_Tipo_Precio As Decimal, ByVal Original_PassWord As String, ByVal Original_Nombre_Establecimiento As String, ByVal Original_Ruta_Grafico As String, ByVal Original_Color_Fondo_Boton_1 As Integer, ByVal Original_Color_Letra_Boton_1 As Integer, ByVal Original_Color_Fondo_Precio_1 As Integer, ByVal Original_Color_Letra_Precio_1 As Integer, ByVal Original_Color_Circulo_1 As Integer, ByVal Original_Color_Circulo_Seleccionada_1 As Integer, ByVal Original_Color_Fondo_Boton_2 As Integer, ByVal Original_Color_Letra_Boton_2 As Integer, ByVal Original_Color_Fondo_Precio_2 As Integer, ByVal Original_Color_Letra_Precio_2 As Integer, ByVal Original_Color_Circulo_2 As Integer, ByVal Original_Color_Circulo_Seleccionada_2 As Integer, ByVal Original_Empleado As Decimal, ByVal Original_FormaPago_Tarjeta As Decimal, ByVal Original_MostrarDesc_SelecIdioma As Boolean, ByVal Original_Ruta_Bandera_Idioma As String, ByVal Original_Descripcion_Idioma As String, ByVal Original_CerrarDoc_ConTarjeta As Boolean, ByVal Original_CerrarDoc_AlContado As Boolean, ByVal Original_CerrarDoc_PagoEnBarra As Boolean, ByVal Original_Color_Fondo_Boton_3 As Integer, ByVal Original_Color_Letra_Boton_3 As Integer, ByVal Original_Color_Fondo_Precio_3 As Integer, ByVal Original_Color_Letra_Precio_3 As Integer, ByVal Original_Color_Circulo_3 As Integer, ByVal Original_Color_Circulo_Seleccionada_3 As Integer, ByVal Original_TiempoParaCancelarComanda As Date, ByVal Original_Color_Fondo_PantallaPrincipal As Integer, ByVal Original_Color_Fondo_Comanda As Integer, ByVal Original_Color_Letra_Comanda As Integer, ByVal Original_Color_Letra_Articulos_SubTitulos As Integer, ByVal Original_Color_Fondo_PantallaPacks As Integer, ByVal Original_Color_Letra_Articulos_SubTitulos_Packs As Integer, ByVal Original_Mostrar_Puntero As Boolean, ByVal Original_Tipo_Vending As Decimal, ByVal Original_Departamento_Unico As Boolean, ByVal Original_Cod_Departamento_Unico As Decimal, ByVal Original_TiempoTransicion As Decimal, ByVal Original_Descripcion_Modo1 As String, ByVal Original_Comentario_Comanda_Modo1 As String, ByVal Original_Ruta_Grafico_Modo1 As String, ByVal Original_Activar_Modo2 As Boolean, ByVal Original_Descripcion_Modo2 As String, ByVal Original_Comentario_Comanda_Modo2 As String, ByVal Original_Ruta_Grafico_Modo2 As String, ByVal Original_Num_Perfil_Modo2 As Decimal, ByVal Original_Tipo_Precio_Modo2 As Decimal, ByVal Original_Empleado_Modo2 As Decimal, ByVal Original_Activar_Modo3 As Boolean, ByVal Original_Descripcion_Modo3 As String, ByVal Original_Comentario_Comanda_Modo3 As String, ByVal Original_Ruta_Grafico_Modo3 As String, ByVal Original_Num_Perfil_Modo3 As Decimal, ByVal Original_Tipo_Precio_Modo3 As Decimal, ByVal Original_Empleado_Modo3 As Decimal, ByVal Original_Color_Nombre_Establecimiento As Integer, ByVal Original_Color_Botones_PantallaPrincipal As Integer, ByVal Original_Color_Botones_PantallaPrincipal_Pulsado As Integer, ByVal Original_Color_Botones_PantallaPrincipal_Borde As Integer, ByVal Original_Articulos_Con_Borde As Boolean, ByVal Original_Departamentos_Con_Borde As Boolean, ByVal Original_Color_Fondo_Boton_Siguiente_Dep As Integer, ByVal Original_Color_Borde_Boton_Siguiente_Dep As Integer, ByVal Original_Color_Botones_PantallaPacks As Integer, ByVal Original_Color_Botones_PantallaPacks_Pulsado As Integer, ByVal Original_Color_Botones_PantallaPacks_Borde As Integer, ByVal Original_Color_TotalComanda_Fondo As Integer, ByVal Original_Color_TotalComanda_Texto As Integer, ByVal Original_Color_TotalComanda_Borde As Integer, ByVal Original_Color_TotalPack_Fondo As Integer, ByVal Original_Color_TotalPack_Texto As Integer, ByVal Original_Color_TotalPack_Borde As Integer, ByVal Original_Comanda_Con_Borde As Boolean, ByVal Original_Color_Borde_Comanda As Integer, ByVal Original_Ruta_Grafico_Siguiente_Plus As String, ByVal Original_Ruta_Grafico_Anterior_Plus As String, ByVal Original_Ruta_Grafico_Pago_Efectivo As String, ByVal Original_Ruta_Grafico_Pago_Tarjeta As String, ByVal Original_Ruta_Grafico_Pago_Barra As String, ByVal Original_Color_Texto_Pago_Efectivo As Integer, ByVal Original_Color_Texto_Pago_Tarjeta As Integer, ByVal Original_Color_Texto_Pago_Barra As Integer, ByVal Original_Ruta_Grafico_Siguiente_Dep As String, ByVal Original_Ruta_Grafico_Anterior_Dep As String, ByVal Original_Ruta_Grafico_Scroll_Comanda_Up As String, ByVal Original_Ruta_Grafico_Scroll_Comanda_Down As String, ByVal Original_Color_Boton_Scroll_Comanda As Integer, ByVal Original_Color_Boton_Scroll_Comanda_Pulsado As Integer, ByVal Original_Color_Boton_Scroll_Comanda_Borde As Integer, ByVal Original_Ruta_Grafico_Scroll_Packs_Up As String, ByVal Original_Ruta_Grafico_Scroll_Packs_Down As String, ByVal Original_Color_Boton_Scroll_Packs_Pulsado As Integer, ByVal Original_Color_Boton_Scroll_Packs As Integer, ByVal Original_Color_Boton_Scroll_Packs_Borde As Integer, ByVal Original_Color_FondoRow_Comanda As Integer, ByVal Original_Color_FondoRowAlternate_Comanda As Integer, ByVal Original_Color_FondoRowSelected_Comanda As Integer, ByVal Original_Color_LetraRowSelected_Comanda As Integer, ByVal Original_Color_Fondo_GridPacks As Integer, ByVal Original_Color_Letra_GridPacks As Integer, ByVal Original_Color_FondoRow_GridPacks As Integer, ByVal Original_Color_FondoRowAlternate_GridPacks As Integer, ByVal Original_Color_FondoRowSelected_GridPacks As Integer, ByVal Original_Color_LetraRowSelected_GridPacks As Integer, ByVal Original_GridPacks_Con_Borde As Boolean, ByVal Original_Color_Borde_GridPacks As Integer, ByVal Original_Color_FondoGroupRow_GridPacks As Integer, ByVal Original_Color_LetraGroupRow_GridPacks As Integer, ByVal Original_Color_Texto_Modo1 As Integer, ByVal Original_Color_Texto_Modo2 As Integer, ByVal Original_Color_Texto_Modo3 As Integer, ByVal Original_EntradaDeCodigoNumerica_Modo1 As Boolean, ByVal Original_EntradaDeCodigoNumerica_Modo2 As Boolean, ByVal Original_EntradaDeCodigoNumerica_Modo3 As Boolean, ByVal Original_Activar_RecargaTarjetas As Boolean, ByVal Original_Descripcion_RecargaTarjetas As String, ByVal Original_Ruta_Grafico_RecargaTarjetas As String, ByVal Original_Color_Texto_RecargaTarjetas As Integer, ByVal Original_AlContado_DisponibleParaRecargaTarjeta As Boolean, ByVal Original_ConTarjeta_DisponibleParaRecargaTarjeta As Boolean, ByVal Original_CerrarDoc_TarjetaPrepago As Boolean, ByVal Original_Ruta_Grafico_Pago_TarjetaPrepago As String, ByVal Original_Color_Texto_Pago_TarjetaPrepago As Integer, ByVal Original_FormaPago_TarjetaPrepago As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Num_Perfil,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Tipo_Precio,Decimal)
            If (Original_PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PassWord")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_PassWord,String)
            End If
            If (Original_Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Establecimiento")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Nombre_Establecimiento,String)
            End If
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Ruta_Grafico,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Color_Fondo_Boton_1,Integer)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Color_Letra_Boton_1,Integer)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Color_Fondo_Precio_1,Integer)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Color_Letra_Precio_1,Integer)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Color_Circulo_1,Integer)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Color_Circulo_Seleccionada_1,Integer)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Color_Fondo_Boton_2,Integer)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Color_Letra_Boton_2,Integer)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Color_Fondo_Precio_2,Integer)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Color_Letra_Precio_2,Integer)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Color_Circulo_2,Integer)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Color_Circulo_Seleccionada_2,Integer)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_FormaPago_Tarjeta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_MostrarDesc_SelecIdioma,Boolean)
            If (Original_Ruta_Bandera_Idioma Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Bandera_Idioma")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Ruta_Bandera_Idioma,String)
            End If
            If (Original_Descripcion_Idioma Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Descripcion_Idioma,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_CerrarDoc_ConTarjeta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_CerrarDoc_AlContado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_CerrarDoc_PagoEnBarra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Color_Fondo_Boton_3,Integer)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Color_Letra_Boton_3,Integer)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Color_Fondo_Precio_3,Integer)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Color_Letra_Precio_3,Integer)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Color_Circulo_3,Integer)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Color_Circulo_Seleccionada_3,Integer)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_TiempoParaCancelarComanda,Date)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Color_Fondo_PantallaPrincipal,Integer)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Color_Fondo_Comanda,Integer)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Color_Letra_Comanda,Integer)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Color_Letra_Articulos_SubTitulos,Integer)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Color_Fondo_PantallaPacks,Integer)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Color_Letra_Articulos_SubTitulos_Packs,Integer)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Mostrar_Puntero,Boolean)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Tipo_Vending,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Departamento_Unico,Boolean)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Cod_Departamento_Unico,Decimal)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_TiempoTransicion,Decimal)
            If (Original_Descripcion_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Modo1")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Descripcion_Modo1,String)
            End If
            If (Original_Comentario_Comanda_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Comanda_Modo1")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Comentario_Comanda_Modo1,String)
            End If
            If (Original_Ruta_Grafico_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Modo1")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Ruta_Grafico_Modo1,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Activar_Modo2,Boolean)
            If (Original_Descripcion_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Modo2")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Descripcion_Modo2,String)
            End If
            If (Original_Comentario_Comanda_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Comanda_Modo2")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Comentario_Comanda_Modo2,String)
            End If
            If (Original_Ruta_Grafico_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Modo2")
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Ruta_Grafico_Modo2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Num_Perfil_Modo2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Tipo_Precio_Modo2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Empleado_Modo2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Activar_Modo3,Boolean)
            If (Original_Descripcion_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Modo3")
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Descripcion_Modo3,String)
            End If
            If (Original_Comentario_Comanda_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Comanda_Modo3")
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Comentario_Comanda_Modo3,String)
            End If
            If (Original_Ruta_Grafico_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Modo3")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Ruta_Grafico_Modo3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Num_Perfil_Modo3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Tipo_Precio_Modo3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Empleado_Modo3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Color_Nombre_Establecimiento,Integer)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_Color_Botones_PantallaPrincipal,Integer)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_Color_Botones_PantallaPrincipal_Pulsado,Integer)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Color_Botones_PantallaPrincipal_Borde,Integer)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Articulos_Con_Borde,Boolean)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Departamentos_Con_Borde,Boolean)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Color_Fondo_Boton_Siguiente_Dep,Integer)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Color_Borde_Boton_Siguiente_Dep,Integer)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Color_Botones_PantallaPacks,Integer)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Color_Botones_PantallaPacks_Pulsado,Integer)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_Color_Botones_PantallaPacks_Borde,Integer)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Color_TotalComanda_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_Color_TotalComanda_Texto,Integer)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_Color_TotalComanda_Borde,Integer)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Color_TotalPack_Fondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_Color_TotalPack_Texto,Integer)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_Color_TotalPack_Borde,Integer)
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_Comanda_Con_Borde,Boolean)
            Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_Color_Borde_Comanda,Integer)
            If (Original_Ruta_Grafico_Siguiente_Plus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Siguiente_Plus")
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_Ruta_Grafico_Siguiente_Plus,String)
            End If
            If (Original_Ruta_Grafico_Anterior_Plus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Anterior_Plus")
            Else
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_Ruta_Grafico_Anterior_Plus,String)
            End If
            If (Original_Ruta_Grafico_Pago_Efectivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Pago_Efectivo")
            Else
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_Ruta_Grafico_Pago_Efectivo,String)
            End If
            If (Original_Ruta_Grafico_Pago_Tarjeta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Pago_Tarjeta")
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_Ruta_Grafico_Pago_Tarjeta,String)
            End If
            If (Original_Ruta_Grafico_Pago_Barra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Pago_Barra")
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_Ruta_Grafico_Pago_Barra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_Color_Texto_Pago_Efectivo,Integer)
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_Color_Texto_Pago_Tarjeta,Integer)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_Color_Texto_Pago_Barra,Integer)
            If (Original_Ruta_Grafico_Siguiente_Dep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Siguiente_Dep")
            Else
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_Ruta_Grafico_Siguiente_Dep,String)
            End If
            If (Original_Ruta_Grafico_Anterior_Dep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Anterior_Dep")
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_Ruta_Grafico_Anterior_Dep,String)
            End If
            If (Original_Ruta_Grafico_Scroll_Comanda_Up Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Scroll_Comanda_Up")
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_Ruta_Grafico_Scroll_Comanda_Up,String)
            End If
            If (Original_Ruta_Grafico_Scroll_Comanda_Down Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Scroll_Comanda_Down")
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_Ruta_Grafico_Scroll_Comanda_Down,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_Color_Boton_Scroll_Comanda,Integer)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_Color_Boton_Scroll_Comanda_Pulsado,Integer)
            Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_Color_Boton_Scroll_Comanda_Borde,Integer)
            If (Original_Ruta_Grafico_Scroll_Packs_Up Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Scroll_Packs_Up")
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_Ruta_Grafico_Scroll_Packs_Up,String)
            End If
            If (Original_Ruta_Grafico_Scroll_Packs_Down Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Scroll_Packs_Down")
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_Ruta_Grafico_Scroll_Packs_Down,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_Color_Boton_Scroll_Packs_Pulsado,Integer)
            Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_Color_Boton_Scroll_Packs,Integer)
            Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_Color_Boton_Scroll_Packs_Borde,Integer)
            Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_Color_FondoRow_Comanda,Integer)
            Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_Color_FondoRowAlternate_Comanda,Integer)
            Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_Color_FondoRowSelected_Comanda,Integer)
            Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_Color_LetraRowSelected_Comanda,Integer)
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_Color_Fondo_GridPacks,Integer)
            Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_Color_Letra_GridPacks,Integer)
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_Color_FondoRow_GridPacks,Integer)
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_Color_FondoRowAlternate_GridPacks,Integer)
            Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_Color_FondoRowSelected_GridPacks,Integer)
            Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_Color_LetraRowSelected_GridPacks,Integer)
            Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_GridPacks_Con_Borde,Boolean)
            Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_Color_Borde_GridPacks,Integer)
            Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_Color_FondoGroupRow_GridPacks,Integer)
            Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_Color_LetraGroupRow_GridPacks,Integer)
            Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_Color_Texto_Modo1,Integer)
            Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_Color_Texto_Modo2,Integer)
            Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_Color_Texto_Modo3,Integer)
            Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_EntradaDeCodigoNumerica_Modo1,Boolean)
            Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_EntradaDeCodigoNumerica_Modo2,Boolean)
            Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_EntradaDeCodigoNumerica_Modo3,Boolean)
            Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_Activar_RecargaTarjetas,Boolean)
            If (Original_Descripcion_RecargaTarjetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_RecargaTarjetas")
            Else
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_Descripcion_RecargaTarjetas,String)
            End If
            If (Original_Ruta_Grafico_RecargaTarjetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_RecargaTarjetas")
            Else
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_Ruta_Grafico_RecargaTarjetas,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_Color_Texto_RecargaTarjetas,Integer)
            Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_AlContado_DisponibleParaRecargaTarjeta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_ConTarjeta_DisponibleParaRecargaTarjeta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_CerrarDoc_TarjetaPrepago,Boolean)
            If (Original_Ruta_Grafico_Pago_TarjetaPrepago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Pago_TarjetaPrepago")
            Else
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_Ruta_Grafico_Pago_TarjetaPrepago,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_Color_Texto_Pago_TarjetaPrepago,Integer)
            Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_FormaPago_TarjetaPrepago,Decimal)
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
