Namespace DsConfig_VendingTableAdapters
    
    Partial Public Class Config_VendingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal FormaPago_TarjetaPrepago As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Num_Perfil As Decimal,  _
                    ByVal Original_Tipo_Precio As Decimal,  _
                    ByVal Original_PassWord As String,  _
                    ByVal Original_Nombre_Establecimiento As String,  _
                    ByVal Original_Ruta_Grafico As String,  _
                    ByVal Original_Color_Fondo_Boton_1 As Integer,  _
                    ByVal Original_Color_Letra_Boton_1 As Integer,  _
                    ByVal Original_Color_Fondo_Precio_1 As Integer,  _
                    ByVal Original_Color_Letra_Precio_1 As Integer,  _
                    ByVal Original_Color_Circulo_1 As Integer,  _
                    ByVal Original_Color_Circulo_Seleccionada_1 As Integer,  _
                    ByVal Original_Color_Fondo_Boton_2 As Integer,  _
                    ByVal Original_Color_Letra_Boton_2 As Integer,  _
                    ByVal Original_Color_Fondo_Precio_2 As Integer,  _
                    ByVal Original_Color_Letra_Precio_2 As Integer,  _
                    ByVal Original_Color_Circulo_2 As Integer,  _
                    ByVal Original_Color_Circulo_Seleccionada_2 As Integer,  _
                    ByVal Original_Empleado As Decimal,  _
                    ByVal Original_FormaPago_Tarjeta As Decimal,  _
                    ByVal Original_MostrarDesc_SelecIdioma As Boolean,  _
                    ByVal Original_Ruta_Bandera_Idioma As String,  _
                    ByVal Original_Descripcion_Idioma As String,  _
                    ByVal Original_CerrarDoc_ConTarjeta As Boolean,  _
                    ByVal Original_CerrarDoc_AlContado As Boolean,  _
                    ByVal Original_CerrarDoc_PagoEnBarra As Boolean,  _
                    ByVal Original_Color_Fondo_Boton_3 As Integer,  _
                    ByVal Original_Color_Letra_Boton_3 As Integer,  _
                    ByVal Original_Color_Fondo_Precio_3 As Integer,  _
                    ByVal Original_Color_Letra_Precio_3 As Integer,  _
                    ByVal Original_Color_Circulo_3 As Integer,  _
                    ByVal Original_Color_Circulo_Seleccionada_3 As Integer,  _
                    ByVal Original_TiempoParaCancelarComanda As Date,  _
                    ByVal Original_Color_Fondo_PantallaPrincipal As Integer,  _
                    ByVal Original_Color_Fondo_Comanda As Integer,  _
                    ByVal Original_Color_Letra_Comanda As Integer,  _
                    ByVal Original_Color_Letra_Articulos_SubTitulos As Integer,  _
                    ByVal Original_Color_Fondo_PantallaPacks As Integer,  _
                    ByVal Original_Color_Letra_Articulos_SubTitulos_Packs As Integer,  _
                    ByVal Original_Mostrar_Puntero As Boolean,  _
                    ByVal Original_Tipo_Vending As Decimal,  _
                    ByVal Original_Departamento_Unico As Boolean,  _
                    ByVal Original_Cod_Departamento_Unico As Decimal,  _
                    ByVal Original_TiempoTransicion As Decimal,  _
                    ByVal Original_Descripcion_Modo1 As String,  _
                    ByVal Original_Comentario_Comanda_Modo1 As String,  _
                    ByVal Original_Ruta_Grafico_Modo1 As String,  _
                    ByVal Original_Activar_Modo2 As Boolean,  _
                    ByVal Original_Descripcion_Modo2 As String,  _
                    ByVal Original_Comentario_Comanda_Modo2 As String,  _
                    ByVal Original_Ruta_Grafico_Modo2 As String,  _
                    ByVal Original_Num_Perfil_Modo2 As Decimal,  _
                    ByVal Original_Tipo_Precio_Modo2 As Decimal,  _
                    ByVal Original_Empleado_Modo2 As Decimal,  _
                    ByVal Original_Activar_Modo3 As Boolean,  _
                    ByVal Original_Descripcion_Modo3 As String,  _
                    ByVal Original_Comentario_Comanda_Modo3 As String,  _
                    ByVal Original_Ruta_Grafico_Modo3 As String,  _
                    ByVal Original_Num_Perfil_Modo3 As Decimal,  _
                    ByVal Original_Tipo_Precio_Modo3 As Decimal,  _
                    ByVal Original_Empleado_Modo3 As Decimal,  _
                    ByVal Original_Color_Nombre_Establecimiento As Integer,  _
                    ByVal Original_Color_Botones_PantallaPrincipal As Integer,  _
                    ByVal Original_Color_Botones_PantallaPrincipal_Pulsado As Integer,  _
                    ByVal Original_Color_Botones_PantallaPrincipal_Borde As Integer,  _
                    ByVal Original_Articulos_Con_Borde As Boolean,  _
                    ByVal Original_Departamentos_Con_Borde As Boolean,  _
                    ByVal Original_Color_Fondo_Boton_Siguiente_Dep As Integer,  _
                    ByVal Original_Color_Borde_Boton_Siguiente_Dep As Integer,  _
                    ByVal Original_Color_Botones_PantallaPacks As Integer,  _
                    ByVal Original_Color_Botones_PantallaPacks_Pulsado As Integer,  _
                    ByVal Original_Color_Botones_PantallaPacks_Borde As Integer,  _
                    ByVal Original_Color_TotalComanda_Fondo As Integer,  _
                    ByVal Original_Color_TotalComanda_Texto As Integer,  _
                    ByVal Original_Color_TotalComanda_Borde As Integer,  _
                    ByVal Original_Color_TotalPack_Fondo As Integer,  _
                    ByVal Original_Color_TotalPack_Texto As Integer,  _
                    ByVal Original_Color_TotalPack_Borde As Integer,  _
                    ByVal Original_Comanda_Con_Borde As Boolean,  _
                    ByVal Original_Color_Borde_Comanda As Integer,  _
                    ByVal Original_Ruta_Grafico_Siguiente_Plus As String,  _
                    ByVal Original_Ruta_Grafico_Anterior_Plus As String,  _
                    ByVal Original_Ruta_Grafico_Pago_Efectivo As String,  _
                    ByVal Original_Ruta_Grafico_Pago_Tarjeta As String,  _
                    ByVal Original_Ruta_Grafico_Pago_Barra As String,  _
                    ByVal Original_Color_Texto_Pago_Efectivo As Integer,  _
                    ByVal Original_Color_Texto_Pago_Tarjeta As Integer,  _
                    ByVal Original_Color_Texto_Pago_Barra As Integer,  _
                    ByVal Original_Ruta_Grafico_Siguiente_Dep As String,  _
                    ByVal Original_Ruta_Grafico_Anterior_Dep As String,  _
                    ByVal Original_Ruta_Grafico_Scroll_Comanda_Up As String,  _
                    ByVal Original_Ruta_Grafico_Scroll_Comanda_Down As String,  _
                    ByVal Original_Color_Boton_Scroll_Comanda As Integer,  _
                    ByVal Original_Color_Boton_Scroll_Comanda_Pulsado As Integer,  _
                    ByVal Original_Color_Boton_Scroll_Comanda_Borde As Integer,  _
                    ByVal Original_Ruta_Grafico_Scroll_Packs_Up As String,  _
                    ByVal Original_Ruta_Grafico_Scroll_Packs_Down As String,  _
                    ByVal Original_Color_Boton_Scroll_Packs_Pulsado As Integer,  _
                    ByVal Original_Color_Boton_Scroll_Packs As Integer,  _
                    ByVal Original_Color_Boton_Scroll_Packs_Borde As Integer,  _
                    ByVal Original_Color_FondoRow_Comanda As Integer,  _
                    ByVal Original_Color_FondoRowAlternate_Comanda As Integer,  _
                    ByVal Original_Color_FondoRowSelected_Comanda As Integer,  _
                    ByVal Original_Color_LetraRowSelected_Comanda As Integer,  _
                    ByVal Original_Color_Fondo_GridPacks As Integer,  _
                    ByVal Original_Color_Letra_GridPacks As Integer,  _
                    ByVal Original_Color_FondoRow_GridPacks As Integer,  _
                    ByVal Original_Color_FondoRowAlternate_GridPacks As Integer,  _
                    ByVal Original_Color_FondoRowSelected_GridPacks As Integer,  _
                    ByVal Original_Color_LetraRowSelected_GridPacks As Integer,  _
                    ByVal Original_GridPacks_Con_Borde As Boolean,  _
                    ByVal Original_Color_Borde_GridPacks As Integer,  _
                    ByVal Original_Color_FondoGroupRow_GridPacks As Integer,  _
                    ByVal Original_Color_LetraGroupRow_GridPacks As Integer,  _
                    ByVal Original_Color_Texto_Modo1 As Integer,  _
                    ByVal Original_Color_Texto_Modo2 As Integer,  _
                    ByVal Original_Color_Texto_Modo3 As Integer,  _
                    ByVal Original_EntradaDeCodigoNumerica_Modo1 As Boolean,  _
                    ByVal Original_EntradaDeCodigoNumerica_Modo2 As Boolean,  _
                    ByVal Original_EntradaDeCodigoNumerica_Modo3 As Boolean,  _
                    ByVal Original_Activar_RecargaTarjetas As Boolean,  _
                    ByVal Original_Descripcion_RecargaTarjetas As String,  _
                    ByVal Original_Ruta_Grafico_RecargaTarjetas As String,  _
                    ByVal Original_Color_Texto_RecargaTarjetas As Integer,  _
                    ByVal Original_AlContado_DisponibleParaRecargaTarjeta As Boolean,  _
                    ByVal Original_ConTarjeta_DisponibleParaRecargaTarjeta As Boolean,  _
                    ByVal Original_CerrarDoc_TarjetaPrepago As Boolean,  _
                    ByVal Original_Ruta_Grafico_Pago_TarjetaPrepago As String,  _
                    ByVal Original_Color_Texto_Pago_TarjetaPrepago As Integer,  _
                    ByVal Original_FormaPago_TarjetaPrepago As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Num_Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Tipo_Precio,Decimal)
            If (PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassWord")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PassWord,String)
            End If
            If (Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Establecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Nombre_Establecimiento,String)
            End If
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Ruta_Grafico,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Color_Fondo_Boton_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Color_Letra_Boton_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Color_Fondo_Precio_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Color_Letra_Precio_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Color_Circulo_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Color_Circulo_Seleccionada_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Color_Fondo_Boton_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Color_Letra_Boton_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Color_Fondo_Precio_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Color_Letra_Precio_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Color_Circulo_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Color_Circulo_Seleccionada_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(FormaPago_Tarjeta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(MostrarDesc_SelecIdioma,Boolean)
            If (Ruta_Bandera_Idioma Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Bandera_Idioma")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Ruta_Bandera_Idioma,String)
            End If
            If (Descripcion_Idioma Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Descripcion_Idioma,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CerrarDoc_ConTarjeta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(CerrarDoc_AlContado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(CerrarDoc_PagoEnBarra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Color_Fondo_Boton_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Color_Letra_Boton_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Color_Fondo_Precio_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Color_Letra_Precio_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Color_Circulo_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Color_Circulo_Seleccionada_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(TiempoParaCancelarComanda,Date)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Color_Fondo_PantallaPrincipal,Integer)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Color_Fondo_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Color_Letra_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Color_Letra_Articulos_SubTitulos,Integer)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Color_Fondo_PantallaPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Color_Letra_Articulos_SubTitulos_Packs,Integer)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Mostrar_Puntero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Tipo_Vending,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Departamento_Unico,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Cod_Departamento_Unico,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(TiempoTransicion,Decimal)
            If (Descripcion_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Modo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Descripcion_Modo1,String)
            End If
            If (Comentario_Comanda_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Comanda_Modo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Comentario_Comanda_Modo1,String)
            End If
            If (Ruta_Grafico_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Modo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Ruta_Grafico_Modo1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Activar_Modo2,Boolean)
            If (Descripcion_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Modo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Descripcion_Modo2,String)
            End If
            If (Comentario_Comanda_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Comanda_Modo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Comentario_Comanda_Modo2,String)
            End If
            If (Ruta_Grafico_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Modo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Ruta_Grafico_Modo2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Num_Perfil_Modo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Tipo_Precio_Modo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Empleado_Modo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Activar_Modo3,Boolean)
            If (Descripcion_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Modo3")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Descripcion_Modo3,String)
            End If
            If (Comentario_Comanda_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Comanda_Modo3")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Comentario_Comanda_Modo3,String)
            End If
            If (Ruta_Grafico_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Modo3")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Ruta_Grafico_Modo3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Num_Perfil_Modo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Tipo_Precio_Modo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Empleado_Modo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Color_Nombre_Establecimiento,Integer)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Color_Botones_PantallaPrincipal,Integer)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Color_Botones_PantallaPrincipal_Pulsado,Integer)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Color_Botones_PantallaPrincipal_Borde,Integer)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Articulos_Con_Borde,Boolean)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Departamentos_Con_Borde,Boolean)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Color_Fondo_Boton_Siguiente_Dep,Integer)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Color_Borde_Boton_Siguiente_Dep,Integer)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Color_Botones_PantallaPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Color_Botones_PantallaPacks_Pulsado,Integer)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Color_Botones_PantallaPacks_Borde,Integer)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Color_TotalComanda_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Color_TotalComanda_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Color_TotalComanda_Borde,Integer)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Color_TotalPack_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Color_TotalPack_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Color_TotalPack_Borde,Integer)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Comanda_Con_Borde,Boolean)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Color_Borde_Comanda,Integer)
            If (Ruta_Grafico_Siguiente_Plus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Siguiente_Plus")
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Ruta_Grafico_Siguiente_Plus,String)
            End If
            If (Ruta_Grafico_Anterior_Plus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Anterior_Plus")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Ruta_Grafico_Anterior_Plus,String)
            End If
            If (Ruta_Grafico_Pago_Efectivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Pago_Efectivo")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Ruta_Grafico_Pago_Efectivo,String)
            End If
            If (Ruta_Grafico_Pago_Tarjeta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Pago_Tarjeta")
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Ruta_Grafico_Pago_Tarjeta,String)
            End If
            If (Ruta_Grafico_Pago_Barra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Pago_Barra")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Ruta_Grafico_Pago_Barra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Color_Texto_Pago_Efectivo,Integer)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Color_Texto_Pago_Tarjeta,Integer)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Color_Texto_Pago_Barra,Integer)
            If (Ruta_Grafico_Siguiente_Dep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Siguiente_Dep")
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Ruta_Grafico_Siguiente_Dep,String)
            End If
            If (Ruta_Grafico_Anterior_Dep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Anterior_Dep")
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Ruta_Grafico_Anterior_Dep,String)
            End If
            If (Ruta_Grafico_Scroll_Comanda_Up Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Scroll_Comanda_Up")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Ruta_Grafico_Scroll_Comanda_Up,String)
            End If
            If (Ruta_Grafico_Scroll_Comanda_Down Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Scroll_Comanda_Down")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Ruta_Grafico_Scroll_Comanda_Down,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Color_Boton_Scroll_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Color_Boton_Scroll_Comanda_Pulsado,Integer)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Color_Boton_Scroll_Comanda_Borde,Integer)
            If (Ruta_Grafico_Scroll_Packs_Up Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Scroll_Packs_Up")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Ruta_Grafico_Scroll_Packs_Up,String)
            End If
            If (Ruta_Grafico_Scroll_Packs_Down Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Scroll_Packs_Down")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Ruta_Grafico_Scroll_Packs_Down,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Color_Boton_Scroll_Packs_Pulsado,Integer)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Color_Boton_Scroll_Packs,Integer)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Color_Boton_Scroll_Packs_Borde,Integer)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Color_FondoRow_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Color_FondoRowAlternate_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Color_FondoRowSelected_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Color_LetraRowSelected_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Color_Fondo_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Color_Letra_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Color_FondoRow_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Color_FondoRowAlternate_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Color_FondoRowSelected_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Color_LetraRowSelected_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(GridPacks_Con_Borde,Boolean)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Color_Borde_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Color_FondoGroupRow_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Color_LetraGroupRow_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Color_Texto_Modo1,Integer)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Color_Texto_Modo2,Integer)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Color_Texto_Modo3,Integer)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(EntradaDeCodigoNumerica_Modo1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(EntradaDeCodigoNumerica_Modo2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(EntradaDeCodigoNumerica_Modo3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Activar_RecargaTarjetas,Boolean)
            If (Descripcion_RecargaTarjetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_RecargaTarjetas")
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Descripcion_RecargaTarjetas,String)
            End If
            If (Ruta_Grafico_RecargaTarjetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_RecargaTarjetas")
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Ruta_Grafico_RecargaTarjetas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Color_Texto_RecargaTarjetas,Integer)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(AlContado_DisponibleParaRecargaTarjeta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(ConTarjeta_DisponibleParaRecargaTarjeta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(CerrarDoc_TarjetaPrepago,Boolean)
            If (Ruta_Grafico_Pago_TarjetaPrepago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Pago_TarjetaPrepago")
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Ruta_Grafico_Pago_TarjetaPrepago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Color_Texto_Pago_TarjetaPrepago,Integer)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(FormaPago_TarjetaPrepago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Num_Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Tipo_Precio,Decimal)
            If (Original_PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PassWord")
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_PassWord,String)
            End If
            If (Original_Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Establecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Nombre_Establecimiento,String)
            End If
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Ruta_Grafico,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Color_Fondo_Boton_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Color_Letra_Boton_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Color_Fondo_Precio_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Color_Letra_Precio_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Color_Circulo_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Color_Circulo_Seleccionada_1,Integer)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Color_Fondo_Boton_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Color_Letra_Boton_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Color_Fondo_Precio_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Color_Letra_Precio_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Color_Circulo_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_Color_Circulo_Seleccionada_2,Integer)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_FormaPago_Tarjeta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_MostrarDesc_SelecIdioma,Boolean)
            If (Original_Ruta_Bandera_Idioma Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Bandera_Idioma")
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Ruta_Bandera_Idioma,String)
            End If
            If (Original_Descripcion_Idioma Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma")
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Descripcion_Idioma,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_CerrarDoc_ConTarjeta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_CerrarDoc_AlContado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_CerrarDoc_PagoEnBarra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Color_Fondo_Boton_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Color_Letra_Boton_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Color_Fondo_Precio_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_Color_Letra_Precio_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Color_Circulo_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_Color_Circulo_Seleccionada_3,Integer)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_TiempoParaCancelarComanda,Date)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Color_Fondo_PantallaPrincipal,Integer)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Color_Fondo_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_Color_Letra_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Color_Letra_Articulos_SubTitulos,Integer)
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Color_Fondo_PantallaPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Color_Letra_Articulos_SubTitulos_Packs,Integer)
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_Mostrar_Puntero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Tipo_Vending,Decimal)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_Departamento_Unico,Boolean)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Cod_Departamento_Unico,Decimal)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_TiempoTransicion,Decimal)
            If (Original_Descripcion_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Modo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Descripcion_Modo1,String)
            End If
            If (Original_Comentario_Comanda_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Comanda_Modo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_Comentario_Comanda_Modo1,String)
            End If
            If (Original_Ruta_Grafico_Modo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Modo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Ruta_Grafico_Modo1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_Activar_Modo2,Boolean)
            If (Original_Descripcion_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Modo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Descripcion_Modo2,String)
            End If
            If (Original_Comentario_Comanda_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Comanda_Modo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_Comentario_Comanda_Modo2,String)
            End If
            If (Original_Ruta_Grafico_Modo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Modo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Ruta_Grafico_Modo2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_Num_Perfil_Modo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_Tipo_Precio_Modo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_Empleado_Modo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Activar_Modo3,Boolean)
            If (Original_Descripcion_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Modo3")
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_Descripcion_Modo3,String)
            End If
            If (Original_Comentario_Comanda_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Comanda_Modo3")
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_Comentario_Comanda_Modo3,String)
            End If
            If (Original_Ruta_Grafico_Modo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Modo3")
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_Ruta_Grafico_Modo3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Num_Perfil_Modo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_Tipo_Precio_Modo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_Empleado_Modo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_Color_Nombre_Establecimiento,Integer)
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_Color_Botones_PantallaPrincipal,Integer)
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_Color_Botones_PantallaPrincipal_Pulsado,Integer)
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_Color_Botones_PantallaPrincipal_Borde,Integer)
            Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_Articulos_Con_Borde,Boolean)
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_Departamentos_Con_Borde,Boolean)
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_Color_Fondo_Boton_Siguiente_Dep,Integer)
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_Color_Borde_Boton_Siguiente_Dep,Integer)
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_Color_Botones_PantallaPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Color_Botones_PantallaPacks_Pulsado,Integer)
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Color_Botones_PantallaPacks_Borde,Integer)
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Color_TotalComanda_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_Color_TotalComanda_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_Color_TotalComanda_Borde,Integer)
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_Color_TotalPack_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_Color_TotalPack_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_Color_TotalPack_Borde,Integer)
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_Comanda_Con_Borde,Boolean)
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_Color_Borde_Comanda,Integer)
            If (Original_Ruta_Grafico_Siguiente_Plus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Siguiente_Plus")
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_Ruta_Grafico_Siguiente_Plus,String)
            End If
            If (Original_Ruta_Grafico_Anterior_Plus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Anterior_Plus")
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Ruta_Grafico_Anterior_Plus,String)
            End If
            If (Original_Ruta_Grafico_Pago_Efectivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Pago_Efectivo")
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_Ruta_Grafico_Pago_Efectivo,String)
            End If
            If (Original_Ruta_Grafico_Pago_Tarjeta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Pago_Tarjeta")
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Ruta_Grafico_Pago_Tarjeta,String)
            End If
            If (Original_Ruta_Grafico_Pago_Barra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Pago_Barra")
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_Ruta_Grafico_Pago_Barra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Color_Texto_Pago_Efectivo,Integer)
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_Color_Texto_Pago_Tarjeta,Integer)
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Color_Texto_Pago_Barra,Integer)
            If (Original_Ruta_Grafico_Siguiente_Dep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Siguiente_Dep")
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Ruta_Grafico_Siguiente_Dep,String)
            End If
            If (Original_Ruta_Grafico_Anterior_Dep Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Anterior_Dep")
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_Ruta_Grafico_Anterior_Dep,String)
            End If
            If (Original_Ruta_Grafico_Scroll_Comanda_Up Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Scroll_Comanda_Up")
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_Ruta_Grafico_Scroll_Comanda_Up,String)
            End If
            If (Original_Ruta_Grafico_Scroll_Comanda_Down Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Scroll_Comanda_Down")
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Ruta_Grafico_Scroll_Comanda_Down,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Color_Boton_Scroll_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_Color_Boton_Scroll_Comanda_Pulsado,Integer)
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Color_Boton_Scroll_Comanda_Borde,Integer)
            If (Original_Ruta_Grafico_Scroll_Packs_Up Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Scroll_Packs_Up")
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_Ruta_Grafico_Scroll_Packs_Up,String)
            End If
            If (Original_Ruta_Grafico_Scroll_Packs_Down Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Scroll_Packs_Down")
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_Ruta_Grafico_Scroll_Packs_Down,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_Color_Boton_Scroll_Packs_Pulsado,Integer)
            Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_Color_Boton_Scroll_Packs,Integer)
            Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_Color_Boton_Scroll_Packs_Borde,Integer)
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Color_FondoRow_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_Color_FondoRowAlternate_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_Color_FondoRowSelected_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_Color_LetraRowSelected_Comanda,Integer)
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Color_Fondo_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_Color_Letra_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_Color_FondoRow_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_Color_FondoRowAlternate_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_Color_FondoRowSelected_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_Color_LetraRowSelected_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_GridPacks_Con_Borde,Boolean)
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_Color_Borde_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_Color_FondoGroupRow_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_Color_LetraGroupRow_GridPacks,Integer)
            Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_Color_Texto_Modo1,Integer)
            Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_Color_Texto_Modo2,Integer)
            Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_Color_Texto_Modo3,Integer)
            Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_EntradaDeCodigoNumerica_Modo1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_EntradaDeCodigoNumerica_Modo2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_EntradaDeCodigoNumerica_Modo3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_Activar_RecargaTarjetas,Boolean)
            If (Original_Descripcion_RecargaTarjetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_RecargaTarjetas")
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_Descripcion_RecargaTarjetas,String)
            End If
            If (Original_Ruta_Grafico_RecargaTarjetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_RecargaTarjetas")
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_Ruta_Grafico_RecargaTarjetas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_Color_Texto_RecargaTarjetas,Integer)
            Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_AlContado_DisponibleParaRecargaTarjeta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_ConTarjeta_DisponibleParaRecargaTarjeta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_CerrarDoc_TarjetaPrepago,Boolean)
            If (Original_Ruta_Grafico_Pago_TarjetaPrepago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Pago_TarjetaPrepago")
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_Ruta_Grafico_Pago_TarjetaPrepago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_Color_Texto_Pago_TarjetaPrepago,Integer)
            Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_FormaPago_TarjetaPrepago,Decimal)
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
