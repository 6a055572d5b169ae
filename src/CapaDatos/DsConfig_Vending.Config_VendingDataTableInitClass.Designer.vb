Partial Public Class DsConfig_Vending
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Config_VendingDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_VendingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNum_Perfil = New Global.System.Data.DataColumn("Num_Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Perfil)
            Me.columnTipo_Precio = New Global.System.Data.DataColumn("Tipo_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio)
            Me.columnPassWord = New Global.System.Data.DataColumn("PassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassWord)
            Me.columnNombre_Establecimiento = New Global.System.Data.DataColumn("Nombre_Establecimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Establecimiento)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnColor_Fondo_Boton_1 = New Global.System.Data.DataColumn("Color_Fondo_Boton_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Boton_1)
            Me.columnColor_Letra_Boton_1 = New Global.System.Data.DataColumn("Color_Letra_Boton_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra_Boton_1)
            Me.columnColor_Fondo_Precio_1 = New Global.System.Data.DataColumn("Color_Fondo_Precio_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Precio_1)
            Me.columnColor_Letra_Precio_1 = New Global.System.Data.DataColumn("Color_Letra_Precio_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra_Precio_1)
            Me.columnColor_Circulo_1 = New Global.System.Data.DataColumn("Color_Circulo_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Circulo_1)
            Me.columnColor_Circulo_Seleccionada_1 = New Global.System.Data.DataColumn("Color_Circulo_Seleccionada_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Circulo_Seleccionada_1)
            Me.columnColor_Fondo_Boton_2 = New Global.System.Data.DataColumn("Color_Fondo_Boton_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Boton_2)
            Me.columnColor_Letra_Boton_2 = New Global.System.Data.DataColumn("Color_Letra_Boton_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra_Boton_2)
            Me.columnColor_Fondo_Precio_2 = New Global.System.Data.DataColumn("Color_Fondo_Precio_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Precio_2)
            Me.columnColor_Letra_Precio_2 = New Global.System.Data.DataColumn("Color_Letra_Precio_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra_Precio_2)
            Me.columnColor_Circulo_2 = New Global.System.Data.DataColumn("Color_Circulo_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Circulo_2)
            Me.columnColor_Circulo_Seleccionada_2 = New Global.System.Data.DataColumn("Color_Circulo_Seleccionada_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Circulo_Seleccionada_2)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnFormaPago_Tarjeta = New Global.System.Data.DataColumn("FormaPago_Tarjeta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago_Tarjeta)
            Me.columnMostrarDesc_SelecIdioma = New Global.System.Data.DataColumn("MostrarDesc_SelecIdioma", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarDesc_SelecIdioma)
            Me.columnRuta_Bandera_Idioma = New Global.System.Data.DataColumn("Ruta_Bandera_Idioma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Bandera_Idioma)
            Me.columnDescripcion_Idioma = New Global.System.Data.DataColumn("Descripcion_Idioma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma)
            Me.columnCerrarDoc_ConTarjeta = New Global.System.Data.DataColumn("CerrarDoc_ConTarjeta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCerrarDoc_ConTarjeta)
            Me.columnCerrarDoc_AlContado = New Global.System.Data.DataColumn("CerrarDoc_AlContado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCerrarDoc_AlContado)
            Me.columnCerrarDoc_PagoEnBarra = New Global.System.Data.DataColumn("CerrarDoc_PagoEnBarra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCerrarDoc_PagoEnBarra)
            Me.columnColor_Fondo_Boton_3 = New Global.System.Data.DataColumn("Color_Fondo_Boton_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Boton_3)
            Me.columnColor_Letra_Boton_3 = New Global.System.Data.DataColumn("Color_Letra_Boton_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra_Boton_3)
            Me.columnColor_Fondo_Precio_3 = New Global.System.Data.DataColumn("Color_Fondo_Precio_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Precio_3)
            Me.columnColor_Letra_Precio_3 = New Global.System.Data.DataColumn("Color_Letra_Precio_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra_Precio_3)
            Me.columnColor_Circulo_3 = New Global.System.Data.DataColumn("Color_Circulo_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Circulo_3)
            Me.columnColor_Circulo_Seleccionada_3 = New Global.System.Data.DataColumn("Color_Circulo_Seleccionada_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Circulo_Seleccionada_3)
            Me.columnTiempoParaCancelarComanda = New Global.System.Data.DataColumn("TiempoParaCancelarComanda", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempoParaCancelarComanda)
            Me.columnColor_Fondo_PantallaPrincipal = New Global.System.Data.DataColumn("Color_Fondo_PantallaPrincipal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_PantallaPrincipal)
            Me.columnColor_Fondo_Comanda = New Global.System.Data.DataColumn("Color_Fondo_Comanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Comanda)
            Me.columnColor_Letra_Comanda = New Global.System.Data.DataColumn("Color_Letra_Comanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra_Comanda)
            Me.columnColor_Letra_Articulos_SubTitulos = New Global.System.Data.DataColumn("Color_Letra_Articulos_SubTitulos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra_Articulos_SubTitulos)
            Me.columnColor_Fondo_PantallaPacks = New Global.System.Data.DataColumn("Color_Fondo_PantallaPacks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_PantallaPacks)
            Me.columnColor_Letra_Articulos_SubTitulos_Packs = New Global.System.Data.DataColumn("Color_Letra_Articulos_SubTitulos_Packs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra_Articulos_SubTitulos_Packs)
            Me.columnMostrar_Puntero = New Global.System.Data.DataColumn("Mostrar_Puntero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrar_Puntero)
            Me.columnTipo_Vending = New Global.System.Data.DataColumn("Tipo_Vending", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Vending)
            Me.columnDepartamento_Unico = New Global.System.Data.DataColumn("Departamento_Unico", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Unico)
            Me.columnCod_Departamento_Unico = New Global.System.Data.DataColumn("Cod_Departamento_Unico", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Departamento_Unico)
            Me.columnTiempoTransicion = New Global.System.Data.DataColumn("TiempoTransicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempoTransicion)
            Me.columnDescripcion_Modo1 = New Global.System.Data.DataColumn("Descripcion_Modo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Modo1)
            Me.columnComentario_Comanda_Modo1 = New Global.System.Data.DataColumn("Comentario_Comanda_Modo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Comanda_Modo1)
            Me.columnRuta_Grafico_Modo1 = New Global.System.Data.DataColumn("Ruta_Grafico_Modo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Modo1)
            Me.columnActivar_Modo2 = New Global.System.Data.DataColumn("Activar_Modo2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Modo2)
            Me.columnDescripcion_Modo2 = New Global.System.Data.DataColumn("Descripcion_Modo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Modo2)
            Me.columnComentario_Comanda_Modo2 = New Global.System.Data.DataColumn("Comentario_Comanda_Modo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Comanda_Modo2)
            Me.columnRuta_Grafico_Modo2 = New Global.System.Data.DataColumn("Ruta_Grafico_Modo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Modo2)
            Me.columnNum_Perfil_Modo2 = New Global.System.Data.DataColumn("Num_Perfil_Modo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Perfil_Modo2)
            Me.columnTipo_Precio_Modo2 = New Global.System.Data.DataColumn("Tipo_Precio_Modo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Modo2)
            Me.columnEmpleado_Modo2 = New Global.System.Data.DataColumn("Empleado_Modo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Modo2)
            Me.columnActivar_Modo3 = New Global.System.Data.DataColumn("Activar_Modo3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Modo3)
            Me.columnDescripcion_Modo3 = New Global.System.Data.DataColumn("Descripcion_Modo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Modo3)
            Me.columnComentario_Comanda_Modo3 = New Global.System.Data.DataColumn("Comentario_Comanda_Modo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Comanda_Modo3)
            Me.columnRuta_Grafico_Modo3 = New Global.System.Data.DataColumn("Ruta_Grafico_Modo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Modo3)
            Me.columnNum_Perfil_Modo3 = New Global.System.Data.DataColumn("Num_Perfil_Modo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Perfil_Modo3)
            Me.columnTipo_Precio_Modo3 = New Global.System.Data.DataColumn("Tipo_Precio_Modo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Modo3)
            Me.columnEmpleado_Modo3 = New Global.System.Data.DataColumn("Empleado_Modo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Modo3)
            Me.columnColor_Nombre_Establecimiento = New Global.System.Data.DataColumn("Color_Nombre_Establecimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Nombre_Establecimiento)
            Me.columnColor_Botones_PantallaPrincipal = New Global.System.Data.DataColumn("Color_Botones_PantallaPrincipal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Botones_PantallaPrincipal)
            Me.columnColor_Botones_PantallaPrincipal_Pulsado = New Global.System.Data.DataColumn("Color_Botones_PantallaPrincipal_Pulsado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Botones_PantallaPrincipal_Pulsado)
            Me.columnColor_Botones_PantallaPrincipal_Borde = New Global.System.Data.DataColumn("Color_Botones_PantallaPrincipal_Borde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Botones_PantallaPrincipal_Borde)
            Me.columnArticulos_Con_Borde = New Global.System.Data.DataColumn("Articulos_Con_Borde", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulos_Con_Borde)
            Me.columnDepartamentos_Con_Borde = New Global.System.Data.DataColumn("Departamentos_Con_Borde", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamentos_Con_Borde)
            Me.columnColor_Fondo_Boton_Siguiente_Dep = New Global.System.Data.DataColumn("Color_Fondo_Boton_Siguiente_Dep", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Boton_Siguiente_Dep)
            Me.columnColor_Borde_Boton_Siguiente_Dep = New Global.System.Data.DataColumn("Color_Borde_Boton_Siguiente_Dep", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Borde_Boton_Siguiente_Dep)
            Me.columnColor_Botones_PantallaPacks = New Global.System.Data.DataColumn("Color_Botones_PantallaPacks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Botones_PantallaPacks)
            Me.columnColor_Botones_PantallaPacks_Pulsado = New Global.System.Data.DataColumn("Color_Botones_PantallaPacks_Pulsado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Botones_PantallaPacks_Pulsado)
            Me.columnColor_Botones_PantallaPacks_Borde = New Global.System.Data.DataColumn("Color_Botones_PantallaPacks_Borde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Botones_PantallaPacks_Borde)
            Me.columnColor_TotalComanda_Fondo = New Global.System.Data.DataColumn("Color_TotalComanda_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_TotalComanda_Fondo)
            Me.columnColor_TotalComanda_Texto = New Global.System.Data.DataColumn("Color_TotalComanda_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_TotalComanda_Texto)
            Me.columnColor_TotalComanda_Borde = New Global.System.Data.DataColumn("Color_TotalComanda_Borde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_TotalComanda_Borde)
            Me.columnColor_TotalPack_Fondo = New Global.System.Data.DataColumn("Color_TotalPack_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_TotalPack_Fondo)
            Me.columnColor_TotalPack_Texto = New Global.System.Data.DataColumn("Color_TotalPack_Texto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_TotalPack_Texto)
            Me.columnColor_TotalPack_Borde = New Global.System.Data.DataColumn("Color_TotalPack_Borde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_TotalPack_Borde)
            Me.columnComanda_Con_Borde = New Global.System.Data.DataColumn("Comanda_Con_Borde", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComanda_Con_Borde)
            Me.columnColor_Borde_Comanda = New Global.System.Data.DataColumn("Color_Borde_Comanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Borde_Comanda)
            Me.columnRuta_Grafico_Siguiente_Plus = New Global.System.Data.DataColumn("Ruta_Grafico_Siguiente_Plus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Siguiente_Plus)
            Me.columnRuta_Grafico_Anterior_Plus = New Global.System.Data.DataColumn("Ruta_Grafico_Anterior_Plus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Anterior_Plus)
            Me.columnRuta_Grafico_Pago_Efectivo = New Global.System.Data.DataColumn("Ruta_Grafico_Pago_Efectivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Pago_Efectivo)
            Me.columnRuta_Grafico_Pago_Tarjeta = New Global.System.Data.DataColumn("Ruta_Grafico_Pago_Tarjeta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Pago_Tarjeta)
            Me.columnRuta_Grafico_Pago_Barra = New Global.System.Data.DataColumn("Ruta_Grafico_Pago_Barra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Pago_Barra)
            Me.columnColor_Texto_Pago_Efectivo = New Global.System.Data.DataColumn("Color_Texto_Pago_Efectivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Texto_Pago_Efectivo)
            Me.columnColor_Texto_Pago_Tarjeta = New Global.System.Data.DataColumn("Color_Texto_Pago_Tarjeta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Texto_Pago_Tarjeta)
            Me.columnColor_Texto_Pago_Barra = New Global.System.Data.DataColumn("Color_Texto_Pago_Barra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Texto_Pago_Barra)
            Me.columnRuta_Grafico_Siguiente_Dep = New Global.System.Data.DataColumn("Ruta_Grafico_Siguiente_Dep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Siguiente_Dep)
            Me.columnRuta_Grafico_Anterior_Dep = New Global.System.Data.DataColumn("Ruta_Grafico_Anterior_Dep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Anterior_Dep)
            Me.columnRuta_Grafico_Scroll_Comanda_Up = New Global.System.Data.DataColumn("Ruta_Grafico_Scroll_Comanda_Up", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Scroll_Comanda_Up)
            Me.columnRuta_Grafico_Scroll_Comanda_Down = New Global.System.Data.DataColumn("Ruta_Grafico_Scroll_Comanda_Down", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Scroll_Comanda_Down)
            Me.columnColor_Boton_Scroll_Comanda = New Global.System.Data.DataColumn("Color_Boton_Scroll_Comanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Boton_Scroll_Comanda)
            Me.columnColor_Boton_Scroll_Comanda_Pulsado = New Global.System.Data.DataColumn("Color_Boton_Scroll_Comanda_Pulsado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Boton_Scroll_Comanda_Pulsado)
            Me.columnColor_Boton_Scroll_Comanda_Borde = New Global.System.Data.DataColumn("Color_Boton_Scroll_Comanda_Borde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Boton_Scroll_Comanda_Borde)
            Me.columnRuta_Grafico_Scroll_Packs_Up = New Global.System.Data.DataColumn("Ruta_Grafico_Scroll_Packs_Up", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Scroll_Packs_Up)
            Me.columnRuta_Grafico_Scroll_Packs_Down = New Global.System.Data.DataColumn("Ruta_Grafico_Scroll_Packs_Down", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Scroll_Packs_Down)
            Me.columnColor_Boton_Scroll_Packs_Pulsado = New Global.System.Data.DataColumn("Color_Boton_Scroll_Packs_Pulsado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Boton_Scroll_Packs_Pulsado)
            Me.columnColor_Boton_Scroll_Packs = New Global.System.Data.DataColumn("Color_Boton_Scroll_Packs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Boton_Scroll_Packs)
            Me.columnColor_Boton_Scroll_Packs_Borde = New Global.System.Data.DataColumn("Color_Boton_Scroll_Packs_Borde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Boton_Scroll_Packs_Borde)
            Me.columnColor_FondoRow_Comanda = New Global.System.Data.DataColumn("Color_FondoRow_Comanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_FondoRow_Comanda)
            Me.columnColor_FondoRowAlternate_Comanda = New Global.System.Data.DataColumn("Color_FondoRowAlternate_Comanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_FondoRowAlternate_Comanda)
            Me.columnColor_FondoRowSelected_Comanda = New Global.System.Data.DataColumn("Color_FondoRowSelected_Comanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_FondoRowSelected_Comanda)
            Me.columnColor_LetraRowSelected_Comanda = New Global.System.Data.DataColumn("Color_LetraRowSelected_Comanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_LetraRowSelected_Comanda)
            Me.columnColor_Fondo_GridPacks = New Global.System.Data.DataColumn("Color_Fondo_GridPacks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_GridPacks)
            Me.columnColor_Letra_GridPacks = New Global.System.Data.DataColumn("Color_Letra_GridPacks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra_GridPacks)
            Me.columnColor_FondoRow_GridPacks = New Global.System.Data.DataColumn("Color_FondoRow_GridPacks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_FondoRow_GridPacks)
            Me.columnColor_FondoRowAlternate_GridPacks = New Global.System.Data.DataColumn("Color_FondoRowAlternate_GridPacks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_FondoRowAlternate_GridPacks)
            Me.columnColor_FondoRowSelected_GridPacks = New Global.System.Data.DataColumn("Color_FondoRowSelected_GridPacks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_FondoRowSelected_GridPacks)
            Me.columnColor_LetraRowSelected_GridPacks = New Global.System.Data.DataColumn("Color_LetraRowSelected_GridPacks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_LetraRowSelected_GridPacks)
            Me.columnGridPacks_Con_Borde = New Global.System.Data.DataColumn("GridPacks_Con_Borde", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGridPacks_Con_Borde)
            Me.columnColor_Borde_GridPacks = New Global.System.Data.DataColumn("Color_Borde_GridPacks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Borde_GridPacks)
            Me.columnColor_FondoGroupRow_GridPacks = New Global.System.Data.DataColumn("Color_FondoGroupRow_GridPacks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_FondoGroupRow_GridPacks)
            Me.columnColor_LetraGroupRow_GridPacks = New Global.System.Data.DataColumn("Color_LetraGroupRow_GridPacks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_LetraGroupRow_GridPacks)
            Me.columnColor_Texto_Modo1 = New Global.System.Data.DataColumn("Color_Texto_Modo1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Texto_Modo1)
            Me.columnColor_Texto_Modo2 = New Global.System.Data.DataColumn("Color_Texto_Modo2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Texto_Modo2)
            Me.columnColor_Texto_Modo3 = New Global.System.Data.DataColumn("Color_Texto_Modo3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Texto_Modo3)
            Me.columnEntradaDeCodigoNumerica_Modo1 = New Global.System.Data.DataColumn("EntradaDeCodigoNumerica_Modo1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradaDeCodigoNumerica_Modo1)
            Me.columnEntradaDeCodigoNumerica_Modo2 = New Global.System.Data.DataColumn("EntradaDeCodigoNumerica_Modo2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradaDeCodigoNumerica_Modo2)
            Me.columnEntradaDeCodigoNumerica_Modo3 = New Global.System.Data.DataColumn("EntradaDeCodigoNumerica_Modo3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradaDeCodigoNumerica_Modo3)
            Me.columnActivar_RecargaTarjetas = New Global.System.Data.DataColumn("Activar_RecargaTarjetas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_RecargaTarjetas)
            Me.columnDescripcion_RecargaTarjetas = New Global.System.Data.DataColumn("Descripcion_RecargaTarjetas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_RecargaTarjetas)
            Me.columnRuta_Grafico_RecargaTarjetas = New Global.System.Data.DataColumn("Ruta_Grafico_RecargaTarjetas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_RecargaTarjetas)
            Me.columnColor_Texto_RecargaTarjetas = New Global.System.Data.DataColumn("Color_Texto_RecargaTarjetas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Texto_RecargaTarjetas)
            Me.columnAlContado_DisponibleParaRecargaTarjeta = New Global.System.Data.DataColumn("AlContado_DisponibleParaRecargaTarjeta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlContado_DisponibleParaRecargaTarjeta)
            Me.columnConTarjeta_DisponibleParaRecargaTarjeta = New Global.System.Data.DataColumn("ConTarjeta_DisponibleParaRecargaTarjeta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConTarjeta_DisponibleParaRecargaTarjeta)
            Me.columnCerrarDoc_TarjetaPrepago = New Global.System.Data.DataColumn("CerrarDoc_TarjetaPrepago", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCerrarDoc_TarjetaPrepago)
            Me.columnRuta_Grafico_Pago_TarjetaPrepago = New Global.System.Data.DataColumn("Ruta_Grafico_Pago_TarjetaPrepago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Pago_TarjetaPrepago)
            Me.columnColor_Texto_Pago_TarjetaPrepago = New Global.System.Data.DataColumn("Color_Texto_Pago_TarjetaPrepago", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Texto_Pago_TarjetaPrepago)
            Me.columnFormaPago_TarjetaPrepago = New Global.System.Data.DataColumn("FormaPago_TarjetaPrepago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago_TarjetaPrepago)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnTerminal.Unique = true
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnNum_Perfil.AllowDBNull = false
            Me.columnTipo_Precio.AllowDBNull = false
            Me.columnPassWord.AllowDBNull = false
            Me.columnPassWord.MaxLength = 4
            Me.columnNombre_Establecimiento.AllowDBNull = false
            Me.columnNombre_Establecimiento.MaxLength = 40
            Me.columnRuta_Grafico.AllowDBNull = false
            Me.columnRuta_Grafico.MaxLength = 100
            Me.columnColor_Fondo_Boton_1.AllowDBNull = false
            Me.columnColor_Letra_Boton_1.AllowDBNull = false
            Me.columnColor_Fondo_Precio_1.AllowDBNull = false
            Me.columnColor_Letra_Precio_1.AllowDBNull = false
            Me.columnColor_Circulo_1.AllowDBNull = false
            Me.columnColor_Circulo_Seleccionada_1.AllowDBNull = false
            Me.columnColor_Fondo_Boton_2.AllowDBNull = false
            Me.columnColor_Letra_Boton_2.AllowDBNull = false
            Me.columnColor_Fondo_Precio_2.AllowDBNull = false
            Me.columnColor_Letra_Precio_2.AllowDBNull = false
            Me.columnColor_Circulo_2.AllowDBNull = false
            Me.columnColor_Circulo_Seleccionada_2.AllowDBNull = false
            Me.columnEmpleado.AllowDBNull = false
            Me.columnFormaPago_Tarjeta.AllowDBNull = false
            Me.columnMostrarDesc_SelecIdioma.AllowDBNull = false
            Me.columnRuta_Bandera_Idioma.AllowDBNull = false
            Me.columnRuta_Bandera_Idioma.MaxLength = 100
            Me.columnDescripcion_Idioma.AllowDBNull = false
            Me.columnDescripcion_Idioma.MaxLength = 40
            Me.columnCerrarDoc_ConTarjeta.AllowDBNull = false
            Me.columnCerrarDoc_AlContado.AllowDBNull = false
            Me.columnCerrarDoc_PagoEnBarra.AllowDBNull = false
            Me.columnColor_Fondo_Boton_3.AllowDBNull = false
            Me.columnColor_Letra_Boton_3.AllowDBNull = false
            Me.columnColor_Fondo_Precio_3.AllowDBNull = false
            Me.columnColor_Letra_Precio_3.AllowDBNull = false
            Me.columnColor_Circulo_3.AllowDBNull = false
            Me.columnColor_Circulo_Seleccionada_3.AllowDBNull = false
            Me.columnTiempoParaCancelarComanda.AllowDBNull = false
            Me.columnColor_Fondo_PantallaPrincipal.AllowDBNull = false
            Me.columnColor_Fondo_Comanda.AllowDBNull = false
            Me.columnColor_Letra_Comanda.AllowDBNull = false
            Me.columnColor_Letra_Articulos_SubTitulos.AllowDBNull = false
            Me.columnColor_Fondo_PantallaPacks.AllowDBNull = false
            Me.columnColor_Letra_Articulos_SubTitulos_Packs.AllowDBNull = false
            Me.columnMostrar_Puntero.AllowDBNull = false
            Me.columnTipo_Vending.AllowDBNull = false
            Me.columnDepartamento_Unico.AllowDBNull = false
            Me.columnCod_Departamento_Unico.AllowDBNull = false
            Me.columnTiempoTransicion.AllowDBNull = false
            Me.columnDescripcion_Modo1.AllowDBNull = false
            Me.columnDescripcion_Modo1.MaxLength = 40
            Me.columnComentario_Comanda_Modo1.AllowDBNull = false
            Me.columnComentario_Comanda_Modo1.MaxLength = 40
            Me.columnRuta_Grafico_Modo1.AllowDBNull = false
            Me.columnRuta_Grafico_Modo1.MaxLength = 100
            Me.columnActivar_Modo2.AllowDBNull = false
            Me.columnDescripcion_Modo2.AllowDBNull = false
            Me.columnDescripcion_Modo2.MaxLength = 40
            Me.columnComentario_Comanda_Modo2.AllowDBNull = false
            Me.columnComentario_Comanda_Modo2.MaxLength = 40
            Me.columnRuta_Grafico_Modo2.AllowDBNull = false
            Me.columnRuta_Grafico_Modo2.MaxLength = 100
            Me.columnNum_Perfil_Modo2.AllowDBNull = false
            Me.columnTipo_Precio_Modo2.AllowDBNull = false
            Me.columnEmpleado_Modo2.AllowDBNull = false
            Me.columnActivar_Modo3.AllowDBNull = false
            Me.columnDescripcion_Modo3.AllowDBNull = false
            Me.columnDescripcion_Modo3.MaxLength = 40
            Me.columnComentario_Comanda_Modo3.AllowDBNull = false
            Me.columnComentario_Comanda_Modo3.MaxLength = 40
            Me.columnRuta_Grafico_Modo3.AllowDBNull = false
            Me.columnRuta_Grafico_Modo3.MaxLength = 100
            Me.columnNum_Perfil_Modo3.AllowDBNull = false
            Me.columnTipo_Precio_Modo3.AllowDBNull = false
            Me.columnEmpleado_Modo3.AllowDBNull = false
            Me.columnColor_Nombre_Establecimiento.AllowDBNull = false
            Me.columnColor_Botones_PantallaPrincipal.AllowDBNull = false
            Me.columnColor_Botones_PantallaPrincipal_Pulsado.AllowDBNull = false
            Me.columnColor_Botones_PantallaPrincipal_Borde.AllowDBNull = false
            Me.columnArticulos_Con_Borde.AllowDBNull = false
            Me.columnDepartamentos_Con_Borde.AllowDBNull = false
            Me.columnColor_Fondo_Boton_Siguiente_Dep.AllowDBNull = false
            Me.columnColor_Borde_Boton_Siguiente_Dep.AllowDBNull = false
            Me.columnColor_Botones_PantallaPacks.AllowDBNull = false
            Me.columnColor_Botones_PantallaPacks_Pulsado.AllowDBNull = false
            Me.columnColor_Botones_PantallaPacks_Borde.AllowDBNull = false
            Me.columnColor_TotalComanda_Fondo.AllowDBNull = false
            Me.columnColor_TotalComanda_Texto.AllowDBNull = false
            Me.columnColor_TotalComanda_Borde.AllowDBNull = false
            Me.columnColor_TotalPack_Fondo.AllowDBNull = false
            Me.columnColor_TotalPack_Texto.AllowDBNull = false
            Me.columnColor_TotalPack_Borde.AllowDBNull = false
            Me.columnComanda_Con_Borde.AllowDBNull = false
            Me.columnColor_Borde_Comanda.AllowDBNull = false
            Me.columnRuta_Grafico_Siguiente_Plus.AllowDBNull = false
            Me.columnRuta_Grafico_Siguiente_Plus.MaxLength = 100
            Me.columnRuta_Grafico_Anterior_Plus.AllowDBNull = false
            Me.columnRuta_Grafico_Anterior_Plus.MaxLength = 100
            Me.columnRuta_Grafico_Pago_Efectivo.AllowDBNull = false
            Me.columnRuta_Grafico_Pago_Efectivo.MaxLength = 100
            Me.columnRuta_Grafico_Pago_Tarjeta.AllowDBNull = false
            Me.columnRuta_Grafico_Pago_Tarjeta.MaxLength = 100
            Me.columnRuta_Grafico_Pago_Barra.AllowDBNull = false
            Me.columnRuta_Grafico_Pago_Barra.MaxLength = 100
            Me.columnColor_Texto_Pago_Efectivo.AllowDBNull = false
            Me.columnColor_Texto_Pago_Tarjeta.AllowDBNull = false
            Me.columnColor_Texto_Pago_Barra.AllowDBNull = false
            Me.columnRuta_Grafico_Siguiente_Dep.AllowDBNull = false
            Me.columnRuta_Grafico_Siguiente_Dep.MaxLength = 100
            Me.columnRuta_Grafico_Anterior_Dep.AllowDBNull = false
            Me.columnRuta_Grafico_Anterior_Dep.MaxLength = 100
            Me.columnRuta_Grafico_Scroll_Comanda_Up.AllowDBNull = false
            Me.columnRuta_Grafico_Scroll_Comanda_Up.MaxLength = 100
            Me.columnRuta_Grafico_Scroll_Comanda_Down.AllowDBNull = false
            Me.columnRuta_Grafico_Scroll_Comanda_Down.MaxLength = 100
            Me.columnColor_Boton_Scroll_Comanda.AllowDBNull = false
            Me.columnColor_Boton_Scroll_Comanda_Pulsado.AllowDBNull = false
            Me.columnColor_Boton_Scroll_Comanda_Borde.AllowDBNull = false
            Me.columnRuta_Grafico_Scroll_Packs_Up.AllowDBNull = false
            Me.columnRuta_Grafico_Scroll_Packs_Up.MaxLength = 100
            Me.columnRuta_Grafico_Scroll_Packs_Down.AllowDBNull = false
            Me.columnRuta_Grafico_Scroll_Packs_Down.MaxLength = 100
            Me.columnColor_Boton_Scroll_Packs_Pulsado.AllowDBNull = false
            Me.columnColor_Boton_Scroll_Packs.AllowDBNull = false
            Me.columnColor_Boton_Scroll_Packs_Borde.AllowDBNull = false
            Me.columnColor_FondoRow_Comanda.AllowDBNull = false
            Me.columnColor_FondoRowAlternate_Comanda.AllowDBNull = false
            Me.columnColor_FondoRowSelected_Comanda.AllowDBNull = false
            Me.columnColor_LetraRowSelected_Comanda.AllowDBNull = false
            Me.columnColor_Fondo_GridPacks.AllowDBNull = false
            Me.columnColor_Letra_GridPacks.AllowDBNull = false
            Me.columnColor_FondoRow_GridPacks.AllowDBNull = false
            Me.columnColor_FondoRowAlternate_GridPacks.AllowDBNull = false
            Me.columnColor_FondoRowSelected_GridPacks.AllowDBNull = false
            Me.columnColor_LetraRowSelected_GridPacks.AllowDBNull = false
            Me.columnGridPacks_Con_Borde.AllowDBNull = false
            Me.columnColor_Borde_GridPacks.AllowDBNull = false
            Me.columnColor_FondoGroupRow_GridPacks.AllowDBNull = false
            Me.columnColor_LetraGroupRow_GridPacks.AllowDBNull = false
            Me.columnColor_Texto_Modo1.AllowDBNull = false
            Me.columnColor_Texto_Modo2.AllowDBNull = false
            Me.columnColor_Texto_Modo3.AllowDBNull = false
            Me.columnEntradaDeCodigoNumerica_Modo1.AllowDBNull = false
            Me.columnEntradaDeCodigoNumerica_Modo2.AllowDBNull = false
            Me.columnEntradaDeCodigoNumerica_Modo3.AllowDBNull = false
            Me.columnActivar_RecargaTarjetas.AllowDBNull = false
            Me.columnDescripcion_RecargaTarjetas.AllowDBNull = false
            Me.columnDescripcion_RecargaTarjetas.MaxLength = 40
            Me.columnRuta_Grafico_RecargaTarjetas.AllowDBNull = false
            Me.columnRuta_Grafico_RecargaTarjetas.MaxLength = 100
            Me.columnColor_Texto_RecargaTarjetas.AllowDBNull = false
            Me.columnAlContado_DisponibleParaRecargaTarjeta.AllowDBNull = false
            Me.columnConTarjeta_DisponibleParaRecargaTarjeta.AllowDBNull = false
            Me.columnCerrarDoc_TarjetaPrepago.AllowDBNull = false
            Me.columnRuta_Grafico_Pago_TarjetaPrepago.AllowDBNull = false
            Me.columnRuta_Grafico_Pago_TarjetaPrepago.MaxLength = 100
            Me.columnColor_Texto_Pago_TarjetaPrepago.AllowDBNull = false
            Me.columnFormaPago_TarjetaPrepago.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
