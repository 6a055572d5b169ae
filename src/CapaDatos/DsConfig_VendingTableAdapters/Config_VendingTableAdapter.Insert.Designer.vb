Namespace DsConfig_VendingTableAdapters
    
    Partial Public Class Config_VendingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Terminal As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Num_Perfil As Decimal,  _
                    ByVal Tipo_Precio As Decimal,  _
                    ByVal PassWord As String,  _
                    ByVal Nombre_Establecimiento As String,  _
                    ByVal Ruta_Grafico As String,  _
                    ByVal Color_Fondo_Boton_1 As Integer,  _
                    ByVal Color_Letra_Boton_1 As Integer,  _
                    ByVal Color_Fondo_Precio_1 As Integer,  _
                    ByVal Color_Letra_Precio_1 As Integer,  _
                    ByVal Color_Circulo_1 As Integer,  _
                    ByVal Color_Circulo_Seleccionada_1 As Integer,  _
                    ByVal Color_Fondo_Boton_2 As Integer,  _
                    ByVal Color_Letra_Boton_2 As Integer,  _
                    ByVal Color_Fondo_Precio_2 As Integer,  _
                    ByVal Color_Letra_Precio_2 As Integer,  _
                    ByVal Color_Circulo_2 As Integer,  _
                    ByVal Color_Circulo_Seleccionada_2 As Integer,  _
                    ByVal Empleado As Decimal,  _
                    ByVal FormaPago_Tarjeta As Decimal,  _
                    ByVal MostrarDesc_SelecIdioma As Boolean,  _
                    ByVal Ruta_Bandera_Idioma As String,  _
                    ByVal Descripcion_Idioma As String,  _
                    ByVal CerrarDoc_ConTarjeta As Boolean,  _
                    ByVal CerrarDoc_AlContado As Boolean,  _
                    ByVal CerrarDoc_PagoEnBarra As Boolean,  _
                    ByVal Color_Fondo_Boton_3 As Integer,  _
                    ByVal Color_Letra_Boton_3 As Integer,  _
                    ByVal Color_Fondo_Precio_3 As Integer,  _
                    ByVal Color_Letra_Precio_3 As Integer,  _
                    ByVal Color_Circulo_3 As Integer,  _
                    ByVal Color_Circulo_Seleccionada_3 As Integer,  _
                    ByVal TiempoParaCancelarComanda As Date,  _
                    ByVal Color_Fondo_PantallaPrincipal As Integer,  _
                    ByVal Color_Fondo_Comanda As Integer,  _
                    ByVal Color_Letra_Comanda As Integer,  _
                    ByVal Color_Letra_Articulos_SubTitulos As Integer,  _
                    ByVal Color_Fondo_PantallaPacks As Integer,  _
                    ByVal Color_Letra_Articulos_SubTitulos_Packs As Integer,  _
                    ByVal Mostrar_Puntero As Boolean,  _
                    ByVal Tipo_Vending As Decimal,  _
                    ByVal Departamento_Unico As Boolean,  _
                    ByVal Cod_Departamento_Unico As Decimal,  _
                    ByVal TiempoTransicion As Decimal,  _
                    ByVal Descripcion_Modo1 As String,  _
                    ByVal Comentario_Comanda_Modo1 As String,  _
                    ByVal Ruta_Grafico_Modo1 As String,  _
                    ByVal Activar_Modo2 As Boolean,  _
                    ByVal Descripcion_Modo2 As String,  _
                    ByVal Comentario_Comanda_Modo2 As String,  _
                    ByVal Ruta_Grafico_Modo2 As String,  _
                    ByVal Num_Perfil_Modo2 As Decimal,  _
                    ByVal Tipo_Precio_Modo2 As Decimal,  _
                    ByVal Empleado_Modo2 As Decimal,  _
                    ByVal Activar_Modo3 As Boolean,  _
                    ByVal Descripcion_Modo3 As String,  _
                    ByVal Comentario_Comanda_Modo3 As String,  _
                    ByVal Ruta_Grafico_Modo3 As String,  _
                    ByVal Num_Perfil_Modo3 As Decimal,  _
                    ByVal Tipo_Precio_Modo3 As Decimal,  _
                    ByVal Empleado_Modo3 As Decimal,  _
                    ByVal Color_Nombre_Establecimiento As Integer,  _
                    ByVal Color_Botones_PantallaPrincipal As Integer,  _
                    ByVal Color_Botones_PantallaPrincipal_Pulsado As Integer,  _
                    ByVal Color_Botones_PantallaPrincipal_Borde As Integer,  _
                    ByVal Articulos_Con_Borde As Boolean,  _
                    ByVal Departamentos_Con_Borde As Boolean,  _
                    ByVal Color_Fondo_Boton_Siguiente_Dep As Integer,  _
                    ByVal Color_Borde_Boton_Siguiente_Dep As Integer,  _
                    ByVal Color_Botones_PantallaPacks As Integer,  _
                    ByVal Color_Botones_PantallaPacks_Pulsado As Integer,  _
                    ByVal Color_Botones_PantallaPacks_Borde As Integer,  _
                    ByVal Color_TotalComanda_Fondo As Integer,  _
                    ByVal Color_TotalComanda_Texto As Integer,  _
                    ByVal Color_TotalComanda_Borde As Integer,  _
                    ByVal Color_TotalPack_Fondo As Integer,  _
                    ByVal Color_TotalPack_Texto As Integer,  _
                    ByVal Color_TotalPack_Borde As Integer,  _
                    ByVal Comanda_Con_Borde As Boolean,  _
                    ByVal Color_Borde_Comanda As Integer,  _
                    ByVal Ruta_Grafico_Siguiente_Plus As String,  _
                    ByVal Ruta_Grafico_Anterior_Plus As String,  _
                    ByVal Ruta_Grafico_Pago_Efectivo As String,  _
                    ByVal Ruta_Grafico_Pago_Tarjeta As String,  _
                    ByVal Ruta_Grafico_Pago_Barra As String,  _
                    ByVal Color_Texto_Pago_Efectivo As Integer,  _
                    ByVal Color_Texto_Pago_Tarjeta As Integer,  _
                    ByVal Color_Texto_Pago_Barra As Integer,  _
                    ByVal Ruta_Grafico_Siguiente_Dep As String,  _
                    ByVal Ruta_Grafico_Anterior_Dep As String,  _
                    ByVal Ruta_Grafico_Scroll_Comanda_Up As String,  _
                    ByVal Ruta_Grafico_Scroll_Comanda_Down As String,  _
                    ByVal Color_Boton_Scroll_Comanda As Integer,  _
                    ByVal Color_Boton_Scroll_Comanda_Pulsado As Integer,  _
                    ByVal Color_Boton_Scroll_Comanda_Borde As Integer,  _
                    ByVal Ruta_Grafico_Scroll_Packs_Up As String,  _
                    ByVal Ruta_Grafico_Scroll_Packs_Down As String,  _
                    ByVal Color_Boton_Scroll_Packs_Pulsado As Integer,  _
                    ByVal Color_Boton_Scroll_Packs As Integer,  _
                    ByVal Color_Boton_Scroll_Packs_Borde As Integer,  _
                    ByVal Color_FondoRow_Comanda As Integer,  _
                    ByVal Color_FondoRowAlternate_Comanda As Integer,  _
                    ByVal Color_FondoRowSelected_Comanda As Integer,  _
                    ByVal Color_LetraRowSelected_Comanda As Integer,  _
                    ByVal Color_Fondo_GridPacks As Integer,  _
                    ByVal Color_Letra_GridPacks As Integer,  _
                    ByVal Color_FondoRow_GridPacks As Integer,  _
                    ByVal Color_FondoRowAlternate_GridPacks As Integer,  _
                    ByVal Color_FondoRowSelected_GridPacks As Integer,  _
                    ByVal Color_LetraRowSelected_GridPacks As Integer,  _
                    ByVal GridPacks_Con_Borde As Boolean,  _
                    ByVal Color_Borde_GridPacks As Integer,  _
                    ByVal Color_FondoGroupRow_GridPacks As Integer,  _
                    ByVal Color_LetraGroupRow_GridPacks As Integer,  _
                    ByVal Color_Texto_Modo1 As Integer,  _
                    ByVal Color_Texto_Modo2 As Integer,  _
                    ByVal Color_Texto_Modo3 As Integer,  _
                    ByVal EntradaDeCodigoNumerica_Modo1 As Boolean,  _
                    ByVal EntradaDeCodigoNumerica_Modo2 As Boolean,  _
                    ByVal EntradaDeCodigoNumerica_Modo3 As Boolean,  _
                    ByVal Activar_RecargaTarjetas As Boolean,  _
                    ByVal Descripcion_RecargaTarjetas As String,  _
                    ByVal Ruta_Grafico_RecargaTarjetas As String,  _
                    ByVal Color_Texto_RecargaTarjetas As Integer,  _
                    ByVal AlContado_DisponibleParaRecargaTarjeta As Boolean,  _
                    ByVal ConTarjeta_DisponibleParaRecargaTarjeta As Boolean,  _
                    ByVal CerrarDoc_TarjetaPrepago As Boolean,  _
                    ByVal Ruta_Grafico_Pago_TarjetaPrepago As String,  _
                    ByVal Color_Texto_Pago_TarjetaPrepago As Integer,  _
                    ByVal FormaPago_TarjetaPrepago As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Num_Perfil,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Tipo_Precio,Decimal)
            If (PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassWord")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PassWord,String)
            End If
            If (Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Establecimiento")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Nombre_Establecimiento,String)
            End If
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Ruta_Grafico,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Color_Fondo_Boton_1,Integer)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Color_Letra_Boton_1,Integer)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Color_Fondo_Precio_1,Integer)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Color_Letra_Precio_1,Integer)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Color_Circulo_1,Integer)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Color_Circulo_Seleccionada_1,Integer)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Color_Fondo_Boton_2,Integer)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Color_Letra_Boton_2,Integer)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Color_Fondo_Precio_2,Integer)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Color_Letra_Precio_2,Integer)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Color_Circulo_2,Integer)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Color_Circulo_Seleccionada_2,Integer)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(FormaPago_Tarjeta,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(MostrarDesc_SelecIdioma,Boolean)
            If (Ruta_Bandera_Idioma Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Bandera_Idioma")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Ruta_Bandera_Idioma,String)
            End If
            If (Descripcion_Idioma Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Descripcion_Idioma,String)
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(CerrarDoc_ConTarjeta,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(CerrarDoc_AlContado,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(CerrarDoc_PagoEnBarra,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Color_Fondo_Boton_3,Integer)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Color_Letra_Boton_3,Integer)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Color_Fondo_Precio_3,Integer)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Color_Letra_Precio_3,Integer)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Color_Circulo_3,Integer)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Color_Circulo_Seleccionada_3,Integer)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(TiempoParaCancelarComanda,Date)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Color_Fondo_PantallaPrincipal,Integer)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Color_Fondo_Comanda,Integer)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Color_Letra_Comanda,Integer)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Color_Letra_Articulos_SubTitulos,Integer)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Color_Fondo_PantallaPacks,Integer)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Color_Letra_Articulos_SubTitulos_Packs,Integer)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Mostrar_Puntero,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Tipo_Vending,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Departamento_Unico,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Cod_Departamento_Unico,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(TiempoTransicion,Decimal)
            If (Descripcion_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Modo1")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Descripcion_Modo1,String)
            End If
            If (Comentario_Comanda_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Comanda_Modo1")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Comentario_Comanda_Modo1,String)
            End If
            If (Ruta_Grafico_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Modo1")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Ruta_Grafico_Modo1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Activar_Modo2,Boolean)
            If (Descripcion_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Modo2")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Descripcion_Modo2,String)
            End If
            If (Comentario_Comanda_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Comanda_Modo2")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Comentario_Comanda_Modo2,String)
            End If
            If (Ruta_Grafico_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Modo2")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Ruta_Grafico_Modo2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Num_Perfil_Modo2,Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Tipo_Precio_Modo2,Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Empleado_Modo2,Decimal)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Activar_Modo3,Boolean)
            If (Descripcion_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Modo3")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Descripcion_Modo3,String)
            End If
            If (Comentario_Comanda_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Comanda_Modo3")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Comentario_Comanda_Modo3,String)
            End If
            If (Ruta_Grafico_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Modo3")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Ruta_Grafico_Modo3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Num_Perfil_Modo3,Decimal)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Tipo_Precio_Modo3,Decimal)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Empleado_Modo3,Decimal)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Color_Nombre_Establecimiento,Integer)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(Color_Botones_PantallaPrincipal,Integer)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Color_Botones_PantallaPrincipal_Pulsado,Integer)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(Color_Botones_PantallaPrincipal_Borde,Integer)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Articulos_Con_Borde,Boolean)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Departamentos_Con_Borde,Boolean)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Color_Fondo_Boton_Siguiente_Dep,Integer)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(Color_Borde_Boton_Siguiente_Dep,Integer)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(Color_Botones_PantallaPacks,Integer)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Color_Botones_PantallaPacks_Pulsado,Integer)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Color_Botones_PantallaPacks_Borde,Integer)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Color_TotalComanda_Fondo,Integer)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Color_TotalComanda_Texto,Integer)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(Color_TotalComanda_Borde,Integer)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(Color_TotalPack_Fondo,Integer)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Color_TotalPack_Texto,Integer)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(Color_TotalPack_Borde,Integer)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(Comanda_Con_Borde,Boolean)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(Color_Borde_Comanda,Integer)
            If (Ruta_Grafico_Siguiente_Plus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Siguiente_Plus")
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Ruta_Grafico_Siguiente_Plus,String)
            End If
            If (Ruta_Grafico_Anterior_Plus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Anterior_Plus")
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(Ruta_Grafico_Anterior_Plus,String)
            End If
            If (Ruta_Grafico_Pago_Efectivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Pago_Efectivo")
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(Ruta_Grafico_Pago_Efectivo,String)
            End If
            If (Ruta_Grafico_Pago_Tarjeta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Pago_Tarjeta")
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(Ruta_Grafico_Pago_Tarjeta,String)
            End If
            If (Ruta_Grafico_Pago_Barra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Pago_Barra")
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(Ruta_Grafico_Pago_Barra,String)
            End If
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(Color_Texto_Pago_Efectivo,Integer)
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(Color_Texto_Pago_Tarjeta,Integer)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(Color_Texto_Pago_Barra,Integer)
            If (Ruta_Grafico_Siguiente_Dep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Siguiente_Dep")
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(Ruta_Grafico_Siguiente_Dep,String)
            End If
            If (Ruta_Grafico_Anterior_Dep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Anterior_Dep")
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(Ruta_Grafico_Anterior_Dep,String)
            End If
            If (Ruta_Grafico_Scroll_Comanda_Up Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Scroll_Comanda_Up")
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(Ruta_Grafico_Scroll_Comanda_Up,String)
            End If
            If (Ruta_Grafico_Scroll_Comanda_Down Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Scroll_Comanda_Down")
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(Ruta_Grafico_Scroll_Comanda_Down,String)
            End If
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(Color_Boton_Scroll_Comanda,Integer)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(Color_Boton_Scroll_Comanda_Pulsado,Integer)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(Color_Boton_Scroll_Comanda_Borde,Integer)
            If (Ruta_Grafico_Scroll_Packs_Up Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Scroll_Packs_Up")
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(Ruta_Grafico_Scroll_Packs_Up,String)
            End If
            If (Ruta_Grafico_Scroll_Packs_Down Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Scroll_Packs_Down")
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(Ruta_Grafico_Scroll_Packs_Down,String)
            End If
            Me.Adapter.InsertCommand.Parameters(98).Value = CType(Color_Boton_Scroll_Packs_Pulsado,Integer)
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(Color_Boton_Scroll_Packs,Integer)
            Me.Adapter.InsertCommand.Parameters(100).Value = CType(Color_Boton_Scroll_Packs_Borde,Integer)
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(Color_FondoRow_Comanda,Integer)
            Me.Adapter.InsertCommand.Parameters(102).Value = CType(Color_FondoRowAlternate_Comanda,Integer)
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(Color_FondoRowSelected_Comanda,Integer)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(Color_LetraRowSelected_Comanda,Integer)
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(Color_Fondo_GridPacks,Integer)
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(Color_Letra_GridPacks,Integer)
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(Color_FondoRow_GridPacks,Integer)
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(Color_FondoRowAlternate_GridPacks,Integer)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(Color_FondoRowSelected_GridPacks,Integer)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(Color_LetraRowSelected_GridPacks,Integer)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(GridPacks_Con_Borde,Boolean)
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(Color_Borde_GridPacks,Integer)
            Me.Adapter.InsertCommand.Parameters(113).Value = CType(Color_FondoGroupRow_GridPacks,Integer)
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(Color_LetraGroupRow_GridPacks,Integer)
            Me.Adapter.InsertCommand.Parameters(115).Value = CType(Color_Texto_Modo1,Integer)
            Me.Adapter.InsertCommand.Parameters(116).Value = CType(Color_Texto_Modo2,Integer)
            Me.Adapter.InsertCommand.Parameters(117).Value = CType(Color_Texto_Modo3,Integer)
            Me.Adapter.InsertCommand.Parameters(118).Value = CType(EntradaDeCodigoNumerica_Modo1,Boolean)
            Me.Adapter.InsertCommand.Parameters(119).Value = CType(EntradaDeCodigoNumerica_Modo2,Boolean)
            Me.Adapter.InsertCommand.Parameters(120).Value = CType(EntradaDeCodigoNumerica_Modo3,Boolean)
            Me.Adapter.InsertCommand.Parameters(121).Value = CType(Activar_RecargaTarjetas,Boolean)
            If (Descripcion_RecargaTarjetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_RecargaTarjetas")
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(Descripcion_RecargaTarjetas,String)
            End If
            If (Ruta_Grafico_RecargaTarjetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_RecargaTarjetas")
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(Ruta_Grafico_RecargaTarjetas,String)
            End If
            Me.Adapter.InsertCommand.Parameters(124).Value = CType(Color_Texto_RecargaTarjetas,Integer)
            Me.Adapter.InsertCommand.Parameters(125).Value = CType(AlContado_DisponibleParaRecargaTarjeta,Boolean)
            Me.Adapter.InsertCommand.Parameters(126).Value = CType(ConTarjeta_DisponibleParaRecargaTarjeta,Boolean)
            Me.Adapter.InsertCommand.Parameters(127).Value = CType(CerrarDoc_TarjetaPrepago,Boolean)
            If (Ruta_Grafico_Pago_TarjetaPrepago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Pago_TarjetaPrepago")
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(Ruta_Grafico_Pago_TarjetaPrepago,String)
            End If
            Me.Adapter.InsertCommand.Parameters(129).Value = CType(Color_Texto_Pago_TarjetaPrepago,Integer)
            Me.Adapter.InsertCommand.Parameters(130).Value = CType(FormaPago_TarjetaPrepago,Decimal)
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
