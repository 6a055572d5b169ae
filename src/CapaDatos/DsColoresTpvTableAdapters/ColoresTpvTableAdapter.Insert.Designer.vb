Namespace DsColoresTpvTableAdapters
    
    Partial Public Class ColoresTpvTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Codigo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Bordes3D As Boolean,  _
                    ByVal Color_Fondo_Formulario As Integer,  _
                    ByVal Color_Fondo_ContenedorDepart As Integer,  _
                    ByVal Color_Fondo_ContenedorPLUs As Integer,  _
                    ByVal Color_Fondo_Maxipantalla As Integer,  _
                    ByVal Color_Fondo_Botonera As Integer,  _
                    ByVal Color_Calculadora_Fondo As Integer,  _
                    ByVal Color_Calculadora_PantallaFondo As Integer,  _
                    ByVal Color_Calculadora_PantallaTexto As Integer,  _
                    ByVal Color_Subtotal_Fondo As Integer,  _
                    ByVal Color_Subtotal_Texto As Integer,  _
                    ByVal Color_Opciones_Fondo As Integer,  _
                    ByVal Color_Opciones_Texto As Integer,  _
                    ByVal Color_LabelsInfo_Panel As Integer,  _
                    ByVal Color_LabelsInfo_Fondo As Integer,  _
                    ByVal Color_LabelsInfo_Texto As Integer,  _
                    ByVal Color_Comanda_Panel As Integer,  _
                    ByVal Color_ComandaInfo_Fondo As Integer,  _
                    ByVal Color_ComandaInfo_Texto As Integer,  _
                    ByVal Color_ComandaSubopcion_Fondo As Integer,  _
                    ByVal Color_ComandaSubopcion_Texto As Integer,  _
                    ByVal Tamanyo_Letra_Comanda As Decimal,  _
                    ByVal Color_GridComanda_TextoRow As Integer,  _
                    ByVal Color_GridComanda_FondoRow As Integer,  _
                    ByVal Color_GridComanda_FondoRowAlternate As Integer,  _
                    ByVal Color_GridComanda_FondoRowSelected As Integer,  _
                    ByVal Color_GridComanda_TextoRowSelected As Integer,  _
                    ByVal Color_GridComanda_TextoNivel As Integer,  _
                    ByVal Color_GridComanda_FondoNivel As Integer,  _
                    ByVal Color_GridComanda_TextoHeader As Integer,  _
                    ByVal Color_GridComanda_FondoHeader1 As Integer,  _
                    ByVal Color_GridComanda_FondoHeader2 As Integer,  _
                    ByVal Color_Comentarios_Panel As Integer,  _
                    ByVal Color_Comentarios_Titulo_Fondo As Integer,  _
                    ByVal Color_Comentarios_Titulo_Texto As Integer,  _
                    ByVal Color_Comentarios_ContenedorGrupos As Integer,  _
                    ByVal Color_Comentarios_ContenedorComent As Integer,  _
                    ByVal Color_GridComent_TextoRow As Integer,  _
                    ByVal Color_GridComent_FondoRow As Integer,  _
                    ByVal Color_GridComent_FondoRowAlternate As Integer,  _
                    ByVal Color_GridComent_FondoRowSelected As Integer,  _
                    ByVal Color_GridComent_TextoRowSelected As Integer,  _
                    ByVal Color_GridComent_TextoHeader As Integer,  _
                    ByVal Color_GridComent_FondoHeader1 As Integer,  _
                    ByVal Color_GridComent_FondoHeader2 As Integer,  _
                    ByVal Color_Suplementos_Panel As Integer,  _
                    ByVal Color_Suplementos_Titulo_Fondo As Integer,  _
                    ByVal Color_Suplementos_Titulo_Texto As Integer,  _
                    ByVal Color_Suplementos_Subtotal_Fondo As Integer,  _
                    ByVal Color_Suplementos_Subtotal_Texto As Integer,  _
                    ByVal Color_Suplementos_ContenedorGrupos As Integer,  _
                    ByVal Color_Suplementos_ContenedorSuplem As Integer,  _
                    ByVal Color_GridSuple_TextoRow As Integer,  _
                    ByVal Color_GridSuple_FondoRow As Integer,  _
                    ByVal Color_GridSuple_FondoRowAlternate As Integer,  _
                    ByVal Color_GridSuple_FondoRowSelected As Integer,  _
                    ByVal Color_GridSuple_TextoRowSelected As Integer,  _
                    ByVal Color_GridSuple_TextoHeader As Integer,  _
                    ByVal Color_GridSuple_FondoHeader1 As Integer,  _
                    ByVal Color_GridSuple_FondoHeader2 As Integer,  _
                    ByVal ComandaApariencia_TipoLayout As Integer,  _
                    ByVal ComandaApariencia_MostrarCabecera As Boolean,  _
                    ByVal ComandaApariencia_TamanyoFuenteDescripcion As Decimal,  _
                    ByVal ComandaApariencia_TamanyoFuente As Decimal,  _
                    ByVal ComandaLayoutSerializado() As Byte,  _
                    ByVal Color_BordeTecla_ArticulosDepartamentos As Integer,  _
                    ByVal Color_BordeTecla_Comentarios As Integer,  _
                    ByVal Color_BordeTecla_Suplementos As Integer,  _
                    ByVal PorcentajeRadio_ArticulosDepartamentos As Integer,  _
                    ByVal PorcentajeRadio_Comentarios As Integer,  _
                    ByVal PorcentajeRadio_Suplementos As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo, Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion, String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Bordes3D, Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Color_Fondo_Formulario, Integer)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Color_Fondo_ContenedorDepart, Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Color_Fondo_ContenedorPLUs, Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Color_Fondo_Maxipantalla, Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Color_Fondo_Botonera, Integer)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Color_Calculadora_Fondo, Integer)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Color_Calculadora_PantallaFondo, Integer)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Color_Calculadora_PantallaTexto, Integer)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Color_Subtotal_Fondo, Integer)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Color_Subtotal_Texto, Integer)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Color_Opciones_Fondo, Integer)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Color_Opciones_Texto, Integer)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Color_LabelsInfo_Panel, Integer)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Color_LabelsInfo_Fondo, Integer)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Color_LabelsInfo_Texto, Integer)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Color_Comanda_Panel, Integer)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Color_ComandaInfo_Fondo, Integer)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Color_ComandaInfo_Texto, Integer)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Color_ComandaSubopcion_Fondo, Integer)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Color_ComandaSubopcion_Texto, Integer)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Tamanyo_Letra_Comanda, Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Color_GridComanda_TextoRow, Integer)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Color_GridComanda_FondoRow, Integer)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Color_GridComanda_FondoRowAlternate, Integer)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Color_GridComanda_FondoRowSelected, Integer)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Color_GridComanda_TextoRowSelected, Integer)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Color_GridComanda_TextoNivel, Integer)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Color_GridComanda_FondoNivel, Integer)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Color_GridComanda_TextoHeader, Integer)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Color_GridComanda_FondoHeader1, Integer)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Color_GridComanda_FondoHeader2, Integer)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Color_Comentarios_Panel, Integer)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Color_Comentarios_Titulo_Fondo, Integer)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Color_Comentarios_Titulo_Texto, Integer)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Color_Comentarios_ContenedorGrupos, Integer)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Color_Comentarios_ContenedorComent, Integer)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Color_GridComent_TextoRow, Integer)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Color_GridComent_FondoRow, Integer)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Color_GridComent_FondoRowAlternate, Integer)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Color_GridComent_FondoRowSelected, Integer)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Color_GridComent_TextoRowSelected, Integer)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Color_GridComent_TextoHeader, Integer)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Color_GridComent_FondoHeader1, Integer)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Color_GridComent_FondoHeader2, Integer)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Color_Suplementos_Panel, Integer)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Color_Suplementos_Titulo_Fondo, Integer)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Color_Suplementos_Titulo_Texto, Integer)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Color_Suplementos_Subtotal_Fondo, Integer)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Color_Suplementos_Subtotal_Texto, Integer)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Color_Suplementos_ContenedorGrupos, Integer)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Color_Suplementos_ContenedorSuplem, Integer)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Color_GridSuple_TextoRow, Integer)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Color_GridSuple_FondoRow, Integer)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Color_GridSuple_FondoRowAlternate, Integer)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Color_GridSuple_FondoRowSelected, Integer)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(Color_GridSuple_TextoRowSelected, Integer)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Color_GridSuple_TextoHeader, Integer)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Color_GridSuple_FondoHeader1, Integer)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Color_GridSuple_FondoHeader2, Integer)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(ComandaApariencia_TipoLayout, Integer)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(ComandaApariencia_MostrarCabecera, Boolean)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(ComandaApariencia_TamanyoFuenteDescripcion, Decimal)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(ComandaApariencia_TamanyoFuente, Decimal)
            If (ComandaLayoutSerializado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ComandaLayoutSerializado")
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(ComandaLayoutSerializado, Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Color_BordeTecla_ArticulosDepartamentos, Integer)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Color_BordeTecla_Comentarios, Integer)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(Color_BordeTecla_Suplementos, Integer)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(PorcentajeRadio_ArticulosDepartamentos, Integer)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(PorcentajeRadio_Comentarios, Integer)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(PorcentajeRadio_Suplementos, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
