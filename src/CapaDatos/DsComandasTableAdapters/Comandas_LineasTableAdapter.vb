' Runs the adapter's delete command for a single order line by copying 147 caller-supplied
' Original_ values into that command's parameters by position and executing it. The single method
' checks that every String and Byte() argument is not Nothing, assigns each value to its parameter
' slot, opens the command's connection only when it is not already open, and returns the
' affected-row count. The Delete command, its parameter collection and its connection all belong
' to the Adapter instance, so they persist across calls on the same object. A call is complete
' only when all 147 assignments have succeeded before execution, and the connection is left in the
' open or closed state the caller had.
Namespace DsComandasTableAdapters
    
    Partial Public Class Comandas_LineasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Deletes through Adapter.DeleteCommand and returns what ExecuteNonQuery reports, which
        ''' for a delete is the number of rows removed. The DataObjectMethodAttribute with True
        ''' marks this as the default Delete method for design-time data-source binding, which calls
        ''' it with the row's original column values. The parameter list and the command's parameter
        ''' indexes must stay in the same order, because binding is purely positional. Since the
        ''' method is Overridable, a subclass can replace the whole binding and execution sequence.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Tipo As Integer, ByVal Original_Salon_Barra As Decimal, ByVal Original_Numero_Referencia As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Linea As Decimal, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Suplemento As Decimal, ByVal Original_Total_Sin_Dto_Linea As Decimal, ByVal Original_Dto1_Pct As Decimal, ByVal Original_Dto2_Pct As Decimal, ByVal Original_Dto1_Importe As Decimal, ByVal Original_Dto2_Importe As Decimal, ByVal Original_Dto1_De_Pct As Boolean, ByVal Original_Total_Linea As Decimal, ByVal Original_Departamento As Decimal, ByVal Original_Departamento_Principal As Decimal, ByVal Original_Descripcion_Modificada As Boolean, ByVal Original_Descripcion_Ticket As String, ByVal Original_Descripcion_Display As String, ByVal Original_Descripcion_Cocina As String, ByVal Original_Codigo_IVA As Decimal, ByVal Original_IVA As Decimal, ByVal Original_Empleado As Decimal, ByVal Original_Hora As Date, ByVal Original_Invitacion As Boolean, ByVal Original_Linea_Apertura_Auto As Boolean, ByVal Original_Linea_Pax_Auto As Boolean, ByVal Original_Personal As Boolean, ByVal Original_Regalo As Boolean, ByVal Original_Hora_Feliz As Boolean, ByVal Original_Precio_Manual As Boolean, ByVal Original_Dto1_Manual As Boolean, ByVal Original_Dos_Por_Uno As Boolean, ByVal Original_Entrada As Boolean, ByVal Original_No_Imprimir_Ticket_Si_Valor_Cero As Boolean, ByVal Original_Precio_Modificable As Boolean, ByVal Original_Confir_Peso_Importe As Boolean, ByVal Original_No_Avisar_Si_Precio_O_Unid_Cero As Boolean, ByVal Original_Precio_Teorico_Venta As Decimal, ByVal Original_Precio_Sin_Invita As Decimal, ByVal Original_Suplemento_Sin_Invita As Decimal, ByVal Original_Dto1_Pct_Sin_Invita As Decimal, ByVal Original_Dto1_Importe_Sin_Invita As Decimal, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_PLU_Aux_Combinado As Decimal, ByVal Original_Descripcion_Base As String, ByVal Original_Descripcion_Auxiliar As String, ByVal Original_Departamento_Aux_Combinado As Decimal, ByVal Original_Departamento_Principal_Aux_Combinado As Decimal, ByVal Original_Precio_Teor_Base_Comb As Decimal, ByVal Original_Precio_Teor_Aux_Comb As Decimal, ByVal Original_PMC_Base_Combinado As Decimal, ByVal Original_UPC_Base_Combinado As Decimal, ByVal Original_PMC_Aux_Combinado As Decimal, ByVal Original_UPC_Aux_Combinado As Decimal, ByVal Original_Numero_Proporcion As Decimal, ByVal Original_Uds_Proporcion As Decimal, ByVal Original_PLU_Descontar_Proporcion As Decimal, ByVal Original_Tipo_Venta1 As Decimal, ByVal Original_Tipo_Venta2 As Decimal, ByVal Original_Tipo_Venta3 As Decimal, ByVal Original_Tipo_Agrupacion_General As Decimal, ByVal Original_Imp_Aux As String, ByVal Original_Nivel_Impresion As Decimal, ByVal Original_Uds_Impre_Cocina As Decimal, ByVal Original_Tipo_Desglose As Decimal, ByVal Original_Codigo_Desglose As Decimal, ByVal Original_Codigo_Desglose_Mitad2 As Decimal, ByVal Original_PLU_Mitad2 As Decimal, ByVal Original_Mitad_Base_Comun As Decimal, ByVal Original_Puntos_PLU As Decimal, ByVal Original_Puntos_Por_x_Importe As Decimal, ByVal Original_Puntos_Regalar_x_Puntos As Decimal, ByVal Original_Total_Puntos_Linea As Decimal, ByVal Original_Puntos_Regalo As Decimal, ByVal Original_Puntos_Regalo_Suplemento As Decimal, ByVal Original_Total_Puntos_Regalo As Decimal, ByVal Original_Listada_Slip As Boolean, ByVal Original_Comprobante_Emitido As Boolean, ByVal Original_Creada_Handy As Boolean, ByVal Original_VieneDeLaDivision As Boolean, ByVal Original_VieneDeLaSeparacion As Boolean, ByVal Original_Rectificada As Boolean, ByVal Original_Tipo_Vip As Decimal, ByVal Original_Linea_Oferta As Decimal, ByVal Original_Tipo_Oferta_Tda As Decimal, ByVal Original_Tipo_Oferta_Tda_Aplicada As Decimal, ByVal Original_Tipo_Articulo_Oferta_Tda As Decimal, ByVal Original_Descrip_Oferta_Tda As String, ByVal Original_Precio_Sin_Oferta_Tda As Decimal, ByVal Original_Dto1_Pct_Sin_Oferta_Tda As Decimal, ByVal Original_Dto1_Importe_Sin_Oferta_Tda As Decimal, ByVal Original_Dto1_De_Pct_Sin_Oferta_Tda As Boolean, ByVal Original_PLU_Oferta As Decimal, ByVal Original_Encargo As Decimal, ByVal Original_Articulo_De_Peso As Boolean, ByVal Original_Tara As Decimal, ByVal Original_Tara_Predefinida As Boolean, ByVal Original_RelacionesPublicas As Decimal, ByVal Original_Consumicion As Boolean, ByVal Original_Tipo_Precio_Cons As Decimal, ByVal Original_Numero_Consumicion As Decimal, ByVal Original_Codigo_Guardarropa As Decimal, ByVal Original_Numero_Percha As Decimal, ByVal Original_Tipo_Bono As Decimal, ByVal Original_Numero_Bono As Decimal, ByVal Original_Numero_Elemento_Bono As Decimal, ByVal Original_Producto_Servicio As Decimal, ByVal Original_Tipo_Recarga As Decimal, ByVal Original_Recarga_HistTerm As Decimal, ByVal Original_Recarga_HistNum As Decimal, ByVal Original_TyC As Boolean, ByVal Original_TyCD1 As Decimal, ByVal Original_TyCNombre_D1 As String, ByVal Original_TyCDescripcion_D1 As String, ByVal Original_TyCD2 As Decimal, ByVal Original_TyCNombre_D2 As String, ByVal Original_TyCDescripcion_D2 As String, ByVal Original_TyCD3 As Decimal, ByVal Original_TyCNombre_D3 As String, ByVal Original_TyCDescripcion_D3 As String, ByVal Original_Rebajas As Boolean, ByVal Original_Temporada As String, ByVal Original_Temporada_Activa As String, ByVal Original_Balanza_Fichero As Boolean, ByVal Original_Obligatoriedad_Menu As Boolean, ByVal Original_Num_Transaccion_Balanza As String, ByVal Original_GUID_Item() As Byte, ByVal Original_GUID_Descuento() As Byte, ByVal Original_Terminal_Destino_Separacion As Decimal, ByVal Original_Motivo_Invitacion As String, ByVal Original_Linea_Aparcada As Boolean, ByVal Original_Es_Proporcion As Boolean, ByVal Original_TextoOfertaEnDescripcion As String, ByVal Original_Vending As Boolean, ByVal Original_Jalsavelnda As Boolean, ByVal Original_Peso_Aproximado As Boolean, ByVal Original_Weblink As Boolean, ByVal Original_Submesa As Integer, ByVal Original_EmpleadoQueEfectuaLaInvitacion As Decimal, ByVal Original_LinMenuSupSeparadosAuto As Boolean, ByVal Original_LoyaltyId As String, ByVal Original_RegimenIvaForzado As Integer) As Integer
            ' Slot 0 takes Tipo as an Integer. Each CType here converts a value to the type it
            ' already has, so it changes nothing and the value is boxed into the parameter's
            ' Object Value. If two Decimal arguments were swapped, the code would still compile,
            ' but the values would be sent to the wrong parameter positions.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Tipo,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Numero_Referencia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_PLU,Decimal)
            ' Value-type arguments such as Decimal, Boolean, Integer and Date can never be
            ' Nothing, so only the String and Byte() arguments are checked. A Nothing string
            ' throws here, before any connection work is done.
            If (Original_Descripcion Is Nothing) Then
                ' The exception names the offending argument. Slots 0 through 5 have already been
                ' written to the shared command and keep those values. That does no harm, because
                ' a later call reassigns every slot before it can reach execution.
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Descripcion,String)
            End If
            ' Decimal values get no range or sign check, so zero or negative Unidades and Precio
            ' reach the command unchanged.
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Suplemento,Decimal)
            ' Slots 10 through 16 receive the line's total and discount figures independently.
            ' Nothing here checks that Total_Linea agrees with the price, discount or supplement
            ' values, so the caller must pass each one exactly as it was stored.
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Total_Sin_Dto_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Dto1_Pct,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Dto2_Pct,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Dto1_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Dto2_Importe,Decimal)
            ' A Boolean sits at slot 15, between Decimal slots. The parameter at each index must
            ' therefore accept the type the code places there, not simply the type of its
            ' neighbours.
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Dto1_De_Pct,Boolean)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Total_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Departamento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Departamento_Principal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Descripcion_Modificada,Boolean)
            ' The three description strings in slots 20 to 22 are checked one at a time, in order,
            ' so the first Nothing decides the error. For example, if both Ticket and Display are
            ' Nothing, the exception reports Original_Descripcion_Ticket and Display is never
            ' examined.
            If (Original_Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ticket")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Descripcion_Ticket,String)
            End If
            If (Original_Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Display")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Descripcion_Display,String)
            End If
            If (Original_Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Cocina")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Descripcion_Cocina,String)
            End If
            ' Slots 23 through 25 are three more unchecked Decimal values, passed through exactly
            ' as the caller supplied them.
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Codigo_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Empleado,Decimal)
            ' Hora travels as a full Date value, time of day included. Because Date cannot be
            ' Nothing, an unset Date reaches the command as Date's default value, not as a
            ' database null.
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Hora,Date)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Invitacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Linea_Apertura_Auto,Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Linea_Pax_Auto,Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Regalo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Hora_Feliz,Boolean)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Precio_Manual,Boolean)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Dto1_Manual,Boolean)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Dos_Por_Uno,Boolean)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Entrada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_No_Imprimir_Ticket_Si_Valor_Cero,Boolean)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Precio_Modificable,Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Confir_Peso_Importe,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_No_Avisar_Si_Precio_O_Unid_Cero,Boolean)
            ' Slots 41 through 47 hold price and cost figures, including the Sin_Invita variants.
            ' All of them are passed through unchanged, with no arithmetic between them.
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Precio_Teorico_Venta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Precio_Sin_Invita,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Suplemento_Sin_Invita,Decimal)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Dto1_Pct_Sin_Invita,Decimal)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Dto1_Importe_Sin_Invita,Decimal)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_PMC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_UPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_PLU_Aux_Combinado,Decimal)
            ' Slots 49 and 50 hold Descripcion_Base and Descripcion_Auxiliar, each with its own
            ' Nothing check.
            If (Original_Descripcion_Base Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Base")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Descripcion_Base,String)
            End If
            If (Original_Descripcion_Auxiliar Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Auxiliar")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Descripcion_Auxiliar,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Departamento_Aux_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Departamento_Principal_Aux_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Precio_Teor_Base_Comb,Decimal)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Precio_Teor_Aux_Comb,Decimal)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_PMC_Base_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_UPC_Base_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_PMC_Aux_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_UPC_Aux_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Numero_Proporcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Uds_Proporcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_PLU_Descontar_Proporcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Tipo_Venta1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_Tipo_Venta2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_Tipo_Venta3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Tipo_Agrupacion_General,Decimal)
            ' Imp_Aux in slot 66 is the only string in the stretch from slot 51 to slot 91, so it
            ' is the only argument in that range that can cause an early exception.
            If (Original_Imp_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Imp_Aux")
            Else
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Imp_Aux,String)
            End If
            ' Slots 67 through 91 are Decimal and Boolean values assigned without checks, so none
            ' of them can stop the method early.
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Nivel_Impresion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Uds_Impre_Cocina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Tipo_Desglose,Decimal)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Codigo_Desglose,Decimal)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Codigo_Desglose_Mitad2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_PLU_Mitad2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Mitad_Base_Comun,Decimal)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_Puntos_PLU,Decimal)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_Puntos_Por_x_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Puntos_Regalar_x_Puntos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_Total_Puntos_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_Puntos_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_Puntos_Regalo_Suplemento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_Total_Puntos_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_Listada_Slip,Boolean)
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_Creada_Handy,Boolean)
            Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_VieneDeLaDivision,Boolean)
            Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_VieneDeLaSeparacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_Rectificada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_Tipo_Vip,Decimal)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_Linea_Oferta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_Tipo_Oferta_Tda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_Tipo_Oferta_Tda_Aplicada,Decimal)
            Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_Tipo_Articulo_Oferta_Tda,Decimal)
            ' Descrip_Oferta_Tda in slot 92 is checked, and then slots 93 to 96 carry the
            ' Sin_Oferta_Tda figures that accompany it.
            If (Original_Descrip_Oferta_Tda Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descrip_Oferta_Tda")
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_Descrip_Oferta_Tda,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_Precio_Sin_Oferta_Tda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_Dto1_Pct_Sin_Oferta_Tda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_Dto1_Importe_Sin_Oferta_Tda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_Dto1_De_Pct_Sin_Oferta_Tda,Boolean)
            Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_PLU_Oferta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_Encargo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_Articulo_De_Peso,Boolean)
            Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_Tara,Decimal)
            Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_Tara_Predefinida,Boolean)
            Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_RelacionesPublicas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_Consumicion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_Tipo_Precio_Cons,Decimal)
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_Numero_Consumicion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_Codigo_Guardarropa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_Numero_Percha,Decimal)
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_Tipo_Bono,Decimal)
            Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_Numero_Bono,Decimal)
            Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_Numero_Elemento_Bono,Decimal)
            Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_Producto_Servicio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_Tipo_Recarga,Decimal)
            Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_Recarga_HistTerm,Decimal)
            Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_Recarga_HistNum,Decimal)
            ' The TyC values follow a fixed pattern. Slot 115 holds the Boolean, and then three
            ' triples occupy slots 116 to 118, 119 to 121 and 122 to 124, each made of a Decimal,
            ' then Nombre, then Descripcion. Adding or removing a triple would shift every later
            ' index.
            Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_TyC,Boolean)
            Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_TyCD1,Decimal)
            ' Each TyC name and description string is checked on its own, so the D1, D2 and D3
            ' groups can each raise their own error.
            If (Original_TyCNombre_D1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TyCNombre_D1")
            Else
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_TyCNombre_D1,String)
            End If
            If (Original_TyCDescripcion_D1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TyCDescripcion_D1")
            Else
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_TyCDescripcion_D1,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_TyCD2,Decimal)
            If (Original_TyCNombre_D2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TyCNombre_D2")
            Else
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_TyCNombre_D2,String)
            End If
            If (Original_TyCDescripcion_D2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TyCDescripcion_D2")
            Else
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_TyCDescripcion_D2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_TyCD3,Decimal)
            If (Original_TyCNombre_D3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TyCNombre_D3")
            Else
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_TyCNombre_D3,String)
            End If
            If (Original_TyCDescripcion_D3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TyCDescripcion_D3")
            Else
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_TyCDescripcion_D3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_Rebajas,Boolean)
            ' Temporada and Temporada_Activa in slots 126 and 127 are both required to be
            ' non-Nothing.
            If (Original_Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada")
            Else
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_Temporada,String)
            End If
            If (Original_Temporada_Activa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada_Activa")
            Else
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_Temporada_Activa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_Balanza_Fichero,Boolean)
            Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_Obligatoriedad_Menu,Boolean)
            If (Original_Num_Transaccion_Balanza Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Transaccion_Balanza")
            Else
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_Num_Transaccion_Balanza,String)
            End If
            ' Slots 131 and 132 take Byte() arrays. Arrays are reference types, so they go through
            ' the same Nothing check as the strings.
            If (Original_GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Item")
            Else
                ' The whole array becomes the parameter value. Its length is not examined here, so
                ' an empty array passes the Nothing test.
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Original_GUID_Item,Byte())
            End If
            If (Original_GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Descuento")
            Else
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_GUID_Descuento,Byte())
            End If
            Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Original_Terminal_Destino_Separacion,Decimal)
            ' Motivo_Invitacion in slot 134 is checked, which means an empty reason is accepted
            ' here but Nothing is not.
            If (Original_Motivo_Invitacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo_Invitacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_Motivo_Invitacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Original_Linea_Aparcada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_Es_Proporcion,Boolean)
            If (Original_TextoOfertaEnDescripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TextoOfertaEnDescripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Original_TextoOfertaEnDescripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_Vending,Boolean)
            Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Original_Jalsavelnda,Boolean)
            Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_Peso_Aproximado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Original_Weblink,Boolean)
            ' Submesa is one of only three Integer slots, together with 0 and 146. All the other
            ' numeric slots are Decimal.
            Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_Submesa,Integer)
            Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Original_EmpleadoQueEfectuaLaInvitacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_LinMenuSupSeparadosAuto,Boolean)
            ' LoyaltyId in slot 145 is the last checked argument. Once it passes, no exception can
            ' arise before the connection handling that follows.
            If (Original_LoyaltyId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LoyaltyId")
            Else
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Original_LoyaltyId,String)
            End If
            ' Slot 146 is the final index, which gives 147 parameters, numbered 0 to 146, that the
            ' delete command must define.
            Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_RegimenIvaForzado,Integer)
            ' The state is recorded before anything is opened, so the Finally block can tell
            ' whether this method or the caller was responsible for opening the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' The Open flag is tested with a bitwise And. For example, Closed gives 0 And 1 = 0,
            ' which is not 1, so the connection is opened. Open gives 1 And 1 = 1, so the
            ' connection is reused as it is.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' The Open call sits outside the Try block. If it fails, the exception goes
                ' straight to the caller and the Finally block, which might otherwise close the
                ' connection, does not run.
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            ' The Try/Finally puts the connection back in the state the caller had, whether the
            ' command succeeds or throws.
            Try 
                ' A count of zero means the command matched no row. That is reported only through
                ' the return value, and no exception is raised for it.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                ' The return happens inside the Try block, so the Finally block runs before the
                ' caller receives the count.
                Return returnValue
            Finally
                ' Only a connection that started out Closed is closed again. For example, if the
                ' caller had already opened it, the recorded state is Open, so it stays open for
                ' the caller's further work or transaction.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
