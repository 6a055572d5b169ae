Option Strict Off
Option Explicit On

Namespace DsColoresTpvTableAdapters
    
    Partial Public Class ColoresTpvTableAdapter
        Inherits Global.System.ComponentModel.Component
        
         <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Bordes3D As Boolean, ByVal Color_Fondo_Formulario As Integer, ByVal Color_Fondo_ContenedorDepart As Integer, ByVal Color_Fondo_ContenedorPLUs As Integer, ByVal Color_Fondo_Maxipantalla As Integer, ByVal Color_Fondo_Botonera As Integer, ByVal Color_Calculadora_Fondo As Integer, ByVal Color_Calculadora_PantallaFondo As Integer, ByVal Color_Calculadora_PantallaTexto As Integer, ByVal Color_Subtotal_Fondo As Integer, ByVal Color_Subtotal_Texto As Integer, ByVal Color_Opciones_Fondo As Integer, ByVal Color_Opciones_Texto As Integer, ByVal Color_LabelsInfo_Panel As Integer, ByVal Color_LabelsInfo_Fondo As Integer, ByVal Color_LabelsInfo_Texto As Integer, ByVal Color_Comanda_Panel As Integer, ByVal Color_ComandaInfo_Fondo As Integer, ByVal Color_ComandaInfo_Texto As Integer, ByVal Color_ComandaSubopcion_Fondo As Integer, ByVal Color_ComandaSubopcion_Texto As Integer, ByVal Tamanyo_Letra_Comanda As Decimal, ByVal Color_GridComanda_TextoRow As Integer, ByVal Color_GridComanda_FondoRow As Integer, ByVal Color_GridComanda_FondoRowAlternate As Integer, ByVal Color_GridComanda_FondoRowSelected As Integer, ByVal Color_GridComanda_TextoRowSelected As Integer, ByVal Color_GridComanda_TextoNivel As Integer, ByVal Color_GridComanda_FondoNivel As Integer, ByVal Color_GridComanda_TextoHeader As Integer, ByVal Color_GridComanda_FondoHeader1 As Integer, ByVal Color_GridComanda_FondoHeader2 As Integer, ByVal Color_Comentarios_Panel As Integer, ByVal Color_Comentarios_Titulo_Fondo As Integer, ByVal Color_Comentarios_Titulo_Texto As Integer, ByVal Color_Comentarios_ContenedorGrupos As Integer, ByVal Color_Comentarios_ContenedorComent As Integer, ByVal Color_GridComent_TextoRow As Integer, ByVal Color_GridComent_FondoRow As Integer, ByVal Color_GridComent_FondoRowAlternate As Integer, ByVal Color_GridComent_FondoRowSelected As Integer, ByVal Color_GridComent_TextoRowSelected As Integer, ByVal Color_GridComent_TextoHeader As Integer, ByVal Color_GridComent_FondoHeader1 As Integer, ByVal Color_GridComent_FondoHeader2 As Integer, ByVal Color_Suplementos_Panel As Integer, ByVal Color_Suplementos_Titulo_Fondo As Integer, ByVal Color_Suplementos_Titulo_Texto As Integer, ByVal Color_Suplementos_Subtotal_Fondo As Integer, ByVal Color_Suplementos_Subtotal_Texto As Integer, ByVal Color_Suplementos_ContenedorGrupos As Integer, ByVal Color_Suplementos_ContenedorSuplem As Integer, ByVal Color_GridSuple_TextoRow As Integer, ByVal Color_GridSuple_FondoRow As Integer, ByVal Color_GridSuple_FondoRowAlternate As Integer, ByVal Color_GridSuple_FondoRowSelected As Integer, ByVal Color_GridSuple_TextoRowSelected As Integer, ByVal Color_GridSuple_TextoHeader As Integer, ByVal Color_GridSuple_FondoHeader1 As Integer, ByVal Color_GridSuple_FondoHeader2 As Integer, ByVal ComandaApariencia_TipoLayout As Integer, ByVal ComandaApariencia_MostrarCabecera As Boolean, ByVal ComandaApariencia_TamanyoFuenteDescripcion As Decimal, ByVal ComandaApariencia_TamanyoFuente As Decimal, ByVal ComandaLayoutSerializado() As Byte, ByVal Color_BordeTecla_ArticulosDepartamentos As Integer, ByVal Color_BordeTecla_Comentarios As Integer, ByVal Color_BordeTecla_Suplementos As Integer, ByVal PorcentajeRadio_ArticulosDepartamentos As Integer, ByVal PorcentajeRadio_Comentarios As Integer, ByVal PorcentajeRadio_Suplementos As Integer, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Bordes3D As Boolean, ByVal Original_Color_Fondo_Formulario As Integer, ByVal Original_Color_Fondo_ContenedorDepart As Integer, ByVal Original_Color_Fondo_ContenedorPLUs As Integer, ByVal Original_Color_Fondo_Maxipantalla As Integer, ByVal Original_Color_Fondo_Botonera As Integer, ByVal Original_Color_Calculadora_Fondo As Integer, ByVal Original_Color_Calculadora_PantallaFondo As Integer, ByVal Original_Color_Calculadora_PantallaTexto As Integer, ByVal Original_Color_Subtotal_Fondo As Integer, ByVal Original_Color_Subtotal_Texto As Integer, ByVal Original_Color_Opciones_Fondo As Integer, ByVal Original_Color_Opciones_Texto As Integer, ByVal Original_Color_LabelsInfo_Panel As Integer, ByVal Original_Color_LabelsInfo_Fondo As Integer, ByVal Original_Color_LabelsInfo_Texto As Integer, ByVal Original_Color_Comanda_Panel As Integer, ByVal Original_Color_ComandaInfo_Fondo As Integer, ByVal Original_Color_ComandaInfo_Texto As Integer, ByVal Original_Color_ComandaSubopcion_Fondo As Integer, ByVal Original_Color_ComandaSubopcion_Texto As Integer, ByVal Original_Tamanyo_Letra_Comanda As Decimal, ByVal Original_Color_GridComanda_TextoRow As Integer, ByVal Original_Color_GridComanda_FondoRow As Integer, ByVal Original_Color_GridComanda_FondoRowAlternate As Integer, ByVal Original_Color_GridComanda_FondoRowSelected As Integer, ByVal Original_Color_GridComanda_TextoRowSelected As Integer, ByVal Original_Color_GridComanda_TextoNivel As Integer, ByVal Original_Color_GridComanda_FondoNivel As Integer, ByVal Original_Color_GridComanda_TextoHeader As Integer, ByVal Original_Color_GridComanda_FondoHeader1 As Integer, ByVal Original_Color_GridComanda_FondoHeader2 As Integer, ByVal Original_Color_Comentarios_Panel As Integer, ByVal Original_Color_Comentarios_Titulo_Fondo As Integer, ByVal Original_Color_Comentarios_Titulo_Texto As Integer, ByVal Original_Color_Comentarios_ContenedorGrupos As Integer, ByVal Original_Color_Comentarios_ContenedorComent As Integer, ByVal Original_Color_GridComent_TextoRow As Integer, ByVal Original_Color_GridComent_FondoRow As Integer, ByVal Original_Color_GridComent_FondoRowAlternate As Integer, ByVal Original_Color_GridComent_FondoRowSelected As Integer, ByVal Original_Color_GridComent_TextoRowSelected As Integer, ByVal Original_Color_GridComent_TextoHeader As Integer, ByVal Original_Color_GridComent_FondoHeader1 As Integer, ByVal Original_Color_GridComent_FondoHeader2 As Integer, ByVal Original_Color_Suplementos_Panel As Integer, ByVal Original_Color_Suplementos_Titulo_Fondo As Integer, ByVal Original_Color_Suplementos_Titulo_Texto As Integer, ByVal Original_Color_Suplementos_Subtotal_Fondo As Integer, ByVal Original_Color_Suplementos_Subtotal_Texto As Integer, ByVal Original_Color_Suplementos_ContenedorGrupos As Integer, ByVal Original_Color_Suplementos_ContenedorSuplem As Integer, ByVal Original_Color_GridSuple_TextoRow As Integer, ByVal Original_Color_GridSuple_FondoRow As Integer, ByVal Original_Color_GridSuple_FondoRowAlternate As Integer, ByVal Original_Color_GridSuple_FondoRowSelected As Integer, ByVal Original_Color_GridSuple_TextoRowSelected As Integer, ByVal Original_Color_GridSuple_TextoHeader As Integer, ByVal Original_Color_GridSuple_FondoHeader1 As Integer, ByVal Original_Color_GridSuple_FondoHeader2 As Integer, ByVal Original_ComandaApariencia_TipoLayout As Integer, ByVal Original_ComandaApariencia_MostrarCabecera As Boolean, ByVal Original_ComandaApariencia_TamanyoFuenteDescripcion As Decimal, ByVal Original_ComandaApariencia_TamanyoFuente As Decimal, ByVal Original_Color_BordeTecla_ArticulosDepartamentos As Integer, ByVal Original_Color_BordeTecla_Comentarios As Integer, ByVal Original_Color_BordeTecla_Suplementos As Integer, ByVal Original_PorcentajeRadio_ArticulosDepartamentos As Integer, ByVal Original_PorcentajeRadio_Comentarios As Integer, ByVal Original_PorcentajeRadio_Suplementos As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Bordes3D,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Color_Fondo_Formulario,Integer)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Color_Fondo_ContenedorDepart,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Color_Fondo_ContenedorPLUs,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Color_Fondo_Maxipantalla,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Color_Fondo_Botonera,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Color_Calculadora_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Color_Calculadora_PantallaFondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Color_Calculadora_PantallaTexto,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Color_Subtotal_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Color_Subtotal_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Color_Opciones_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Color_Opciones_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Color_LabelsInfo_Panel,Integer)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Color_LabelsInfo_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Color_LabelsInfo_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Color_Comanda_Panel,Integer)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Color_ComandaInfo_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Color_ComandaInfo_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Color_ComandaSubopcion_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Color_ComandaSubopcion_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Tamanyo_Letra_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Color_GridComanda_TextoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Color_GridComanda_FondoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Color_GridComanda_FondoRowAlternate,Integer)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Color_GridComanda_FondoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Color_GridComanda_TextoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Color_GridComanda_TextoNivel,Integer)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Color_GridComanda_FondoNivel,Integer)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Color_GridComanda_TextoHeader,Integer)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Color_GridComanda_FondoHeader1,Integer)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Color_GridComanda_FondoHeader2,Integer)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Color_Comentarios_Panel,Integer)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Color_Comentarios_Titulo_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Color_Comentarios_Titulo_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Color_Comentarios_ContenedorGrupos,Integer)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Color_Comentarios_ContenedorComent,Integer)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Color_GridComent_TextoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Color_GridComent_FondoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Color_GridComent_FondoRowAlternate,Integer)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Color_GridComent_FondoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Color_GridComent_TextoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Color_GridComent_TextoHeader,Integer)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Color_GridComent_FondoHeader1,Integer)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Color_GridComent_FondoHeader2,Integer)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Color_Suplementos_Panel,Integer)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Color_Suplementos_Titulo_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Color_Suplementos_Titulo_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Color_Suplementos_Subtotal_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Color_Suplementos_Subtotal_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Color_Suplementos_ContenedorGrupos,Integer)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Color_Suplementos_ContenedorSuplem,Integer)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Color_GridSuple_TextoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Color_GridSuple_FondoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Color_GridSuple_FondoRowAlternate,Integer)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Color_GridSuple_FondoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Color_GridSuple_TextoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Color_GridSuple_TextoHeader,Integer)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Color_GridSuple_FondoHeader1,Integer)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Color_GridSuple_FondoHeader2,Integer)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(ComandaApariencia_TipoLayout,Integer)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ComandaApariencia_MostrarCabecera,Boolean)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(ComandaApariencia_TamanyoFuenteDescripcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(ComandaApariencia_TamanyoFuente,Decimal)
            If (ComandaLayoutSerializado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ComandaLayoutSerializado")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(ComandaLayoutSerializado,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Color_BordeTecla_ArticulosDepartamentos,Integer)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Color_BordeTecla_Comentarios,Integer)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Color_BordeTecla_Suplementos,Integer)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(PorcentajeRadio_ArticulosDepartamentos,Integer)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(PorcentajeRadio_Comentarios,Integer)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(PorcentajeRadio_Suplementos,Integer)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Bordes3D,Boolean)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Color_Fondo_Formulario,Integer)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Color_Fondo_ContenedorDepart,Integer)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Color_Fondo_ContenedorPLUs,Integer)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Color_Fondo_Maxipantalla,Integer)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Color_Fondo_Botonera,Integer)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Color_Calculadora_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Color_Calculadora_PantallaFondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Color_Calculadora_PantallaTexto,Integer)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Color_Subtotal_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Color_Subtotal_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Color_Opciones_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Color_Opciones_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Color_LabelsInfo_Panel,Integer)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Color_LabelsInfo_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Color_LabelsInfo_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Color_Comanda_Panel,Integer)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Color_ComandaInfo_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Color_ComandaInfo_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Color_ComandaSubopcion_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Color_ComandaSubopcion_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Tamanyo_Letra_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Color_GridComanda_TextoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Color_GridComanda_FondoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Color_GridComanda_FondoRowAlternate,Integer)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Color_GridComanda_FondoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Color_GridComanda_TextoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Color_GridComanda_TextoNivel,Integer)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Color_GridComanda_FondoNivel,Integer)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Color_GridComanda_TextoHeader,Integer)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Color_GridComanda_FondoHeader1,Integer)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Color_GridComanda_FondoHeader2,Integer)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Color_Comentarios_Panel,Integer)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Color_Comentarios_Titulo_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Color_Comentarios_Titulo_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Color_Comentarios_ContenedorGrupos,Integer)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Color_Comentarios_ContenedorComent,Integer)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Color_GridComent_TextoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Color_GridComent_FondoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Color_GridComent_FondoRowAlternate,Integer)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Color_GridComent_FondoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Color_GridComent_TextoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Color_GridComent_TextoHeader,Integer)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Color_GridComent_FondoHeader1,Integer)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Color_GridComent_FondoHeader2,Integer)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Color_Suplementos_Panel,Integer)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Color_Suplementos_Titulo_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Color_Suplementos_Titulo_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Color_Suplementos_Subtotal_Fondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Color_Suplementos_Subtotal_Texto,Integer)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Color_Suplementos_ContenedorGrupos,Integer)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Color_Suplementos_ContenedorSuplem,Integer)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Color_GridSuple_TextoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Color_GridSuple_FondoRow,Integer)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Color_GridSuple_FondoRowAlternate,Integer)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Color_GridSuple_FondoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Color_GridSuple_TextoRowSelected,Integer)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Color_GridSuple_TextoHeader,Integer)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Color_GridSuple_FondoHeader1,Integer)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Color_GridSuple_FondoHeader2,Integer)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_ComandaApariencia_TipoLayout,Integer)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_ComandaApariencia_MostrarCabecera,Boolean)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_ComandaApariencia_TamanyoFuenteDescripcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_ComandaApariencia_TamanyoFuente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Color_BordeTecla_ArticulosDepartamentos,Integer)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Color_BordeTecla_Comentarios,Integer)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Color_BordeTecla_Suplementos,Integer)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_PorcentajeRadio_ArticulosDepartamentos,Integer)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_PorcentajeRadio_Comentarios,Integer)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_PorcentajeRadio_Suplementos,Integer)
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
