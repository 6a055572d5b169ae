Option Strict Off
Option Explicit On

Namespace DsPreciosProgramadosTableAdapters
    
    Partial Public Class PreciosProgramados_LineasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Perfil As Decimal, ByVal Tipo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal Pvp1 As Decimal, ByVal Pvp2 As Decimal, ByVal Pvp3 As Decimal, ByVal Pvp4 As Decimal, ByVal Pvp5 As Decimal, ByVal Pvp1_Proporcion2 As Decimal, ByVal Pvp1_Proporcion3 As Decimal, ByVal Pvp1_Proporcion4 As Decimal, ByVal Pvp1_Proporcion5 As Decimal, ByVal Pvp1_Proporcion6 As Decimal, ByVal Pvp1_Proporcion7 As Decimal, ByVal Pvp1_Proporcion8 As Decimal, ByVal Pvp1_Proporcion9 As Decimal, ByVal Pvp2_Proporcion2 As Decimal, ByVal Pvp2_Proporcion3 As Decimal, ByVal Pvp2_Proporcion4 As Decimal, ByVal Pvp2_Proporcion5 As Decimal, ByVal Pvp2_Proporcion6 As Decimal, ByVal Pvp2_Proporcion7 As Decimal, ByVal Pvp2_Proporcion8 As Decimal, ByVal Pvp2_Proporcion9 As Decimal, ByVal Pvp3_Proporcion2 As Decimal, ByVal Pvp3_Proporcion3 As Decimal, ByVal Pvp3_Proporcion4 As Decimal, ByVal Pvp3_Proporcion5 As Decimal, ByVal Pvp3_Proporcion6 As Decimal, ByVal Pvp3_Proporcion7 As Decimal, ByVal Pvp3_Proporcion8 As Decimal, ByVal Pvp3_Proporcion9 As Decimal, ByVal Pvp4_Proporcion2 As Decimal, ByVal Pvp4_Proporcion3 As Decimal, ByVal Pvp4_Proporcion4 As Decimal, ByVal Pvp4_Proporcion5 As Decimal, ByVal Pvp4_Proporcion6 As Decimal, ByVal Pvp4_Proporcion7 As Decimal, ByVal Pvp4_Proporcion8 As Decimal, ByVal Pvp4_Proporcion9 As Decimal, ByVal Pvp5_Proporcion2 As Decimal, ByVal Pvp5_Proporcion3 As Decimal, ByVal Pvp5_Proporcion4 As Decimal, ByVal Pvp5_Proporcion5 As Decimal, ByVal Pvp5_Proporcion6 As Decimal, ByVal Pvp5_Proporcion7 As Decimal, ByVal Pvp5_Proporcion8 As Decimal, ByVal Pvp5_Proporcion9 As Decimal, ByVal Precio_Base_Combinado1 As Decimal, ByVal Precio_Base_Combinado2 As Decimal, ByVal Precio_Base_Combinado3 As Decimal, ByVal Precio_Base_Combinado4 As Decimal, ByVal Precio_Base_Combinado5 As Decimal, ByVal Precio_Aux_Combinado1 As Decimal, ByVal Precio_Aux_Combinado2 As Decimal, ByVal Precio_Aux_Combinado3 As Decimal, ByVal Precio_Aux_Combinado4 As Decimal, ByVal Precio_Aux_Combinado5 As Decimal, ByVal Precio_Rebajas1 As Decimal, ByVal Precio_Rebajas2 As Decimal, ByVal Precio_Rebajas3 As Decimal, ByVal Dto_Rebajas1 As Decimal, ByVal Dto_Rebajas2 As Decimal, ByVal Dto_Rebajas3 As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Dto3 As Decimal, ByVal Dto4 As Decimal, ByVal Dto5 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Perfil As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Articulo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Pvp1 As Decimal, ByVal Original_Pvp2 As Decimal, ByVal Original_Pvp3 As Decimal, ByVal Original_Pvp4 As Decimal, ByVal Original_Pvp5 As Decimal, ByVal Original_Pvp1_Proporcion2 As Decimal, ByVal Original_Pvp1_Proporcion3 As Decimal, ByVal Original_Pvp1_Proporcion4 As Decimal, ByVal Original_Pvp1_Proporcion5 As Decimal, ByVal Original_Pvp1_Proporcion6 As Decimal, ByVal Original_Pvp1_Proporcion7 As Decimal, ByVal Original_Pvp1_Proporcion8 As Decimal, ByVal Original_Pvp1_Proporcion9 As Decimal, ByVal Original_Pvp2_Proporcion2 As Decimal, ByVal Original_Pvp2_Proporcion3 As Decimal, ByVal Original_Pvp2_Proporcion4 As Decimal, ByVal Original_Pvp2_Proporcion5 As Decimal, ByVal Original_Pvp2_Proporcion6 As Decimal, ByVal Original_Pvp2_Proporcion7 As Decimal, ByVal Original_Pvp2_Proporcion8 As Decimal, ByVal Original_Pvp2_Proporcion9 As Decimal, ByVal Original_Pvp3_Proporcion2 As Decimal, ByVal Original_Pvp3_Proporcion3 As Decimal, ByVal Original_Pvp3_Proporcion4 As Decimal, ByVal Original_Pvp3_Proporcion5 As Decimal, ByVal Original_Pvp3_Proporcion6 As Decimal, ByVal Original_Pvp3_Proporcion7 As Decimal, ByVal Original_Pvp3_Proporcion8 As Decimal, ByVal Original_Pvp3_Proporcion9 As Decimal, ByVal Original_Pvp4_Proporcion2 As Decimal, ByVal Original_Pvp4_Proporcion3 As Decimal, ByVal Original_Pvp4_Proporcion4 As Decimal, ByVal Original_Pvp4_Proporcion5 As Decimal, ByVal Original_Pvp4_Proporcion6 As Decimal, ByVal Original_Pvp4_Proporcion7 As Decimal, ByVal Original_Pvp4_Proporcion8 As Decimal, ByVal Original_Pvp4_Proporcion9 As Decimal, ByVal Original_Pvp5_Proporcion2 As Decimal, ByVal Original_Pvp5_Proporcion3 As Decimal, ByVal Original_Pvp5_Proporcion4 As Decimal, ByVal Original_Pvp5_Proporcion5 As Decimal, ByVal Original_Pvp5_Proporcion6 As Decimal, ByVal Original_Pvp5_Proporcion7 As Decimal, ByVal Original_Pvp5_Proporcion8 As Decimal, ByVal Original_Pvp5_Proporcion9 As Decimal, ByVal Original_Precio_Base_Combinado1 As Decimal, ByVal Original_Precio_Base_Combinado2 As Decimal, ByVal Original_Precio_Base_Combinado3 As Decimal, ByVal Original_Precio_Base_Combinado4 As Decimal, ByVal Original_Precio_Base_Combinado5 As Decimal, ByVal Original_Precio_Aux_Combinado1 As Decimal, ByVal Original_Precio_Aux_Combinado2 As Decimal, ByVal Original_Precio_Aux_Combinado3 As Decimal, ByVal Original_Precio_Aux_Combinado4 As Decimal, ByVal Original_Precio_Aux_Combinado5 As Decimal, ByVal Original_Precio_Rebajas1 As Decimal, ByVal Original_Precio_Rebajas2 As Decimal, ByVal Original_Precio_Rebajas3 As Decimal, ByVal Original_Dto_Rebajas1 As Decimal, ByVal Original_Dto_Rebajas2 As Decimal, ByVal Original_Dto_Rebajas3 As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Dto3 As Decimal, ByVal Original_Dto4 As Decimal, ByVal Original_Dto5 As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Articulo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Pvp1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Pvp2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Pvp3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Pvp4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Pvp5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Pvp1_Proporcion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Pvp1_Proporcion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Pvp1_Proporcion4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Pvp1_Proporcion5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Pvp1_Proporcion6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Pvp1_Proporcion7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Pvp1_Proporcion8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Pvp1_Proporcion9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Pvp2_Proporcion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Pvp2_Proporcion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Pvp2_Proporcion4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Pvp2_Proporcion5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Pvp2_Proporcion6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Pvp2_Proporcion7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Pvp2_Proporcion8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Pvp2_Proporcion9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Pvp3_Proporcion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Pvp3_Proporcion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Pvp3_Proporcion4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Pvp3_Proporcion5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Pvp3_Proporcion6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Pvp3_Proporcion7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Pvp3_Proporcion8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Pvp3_Proporcion9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Pvp4_Proporcion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Pvp4_Proporcion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Pvp4_Proporcion4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Pvp4_Proporcion5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Pvp4_Proporcion6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Pvp4_Proporcion7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Pvp4_Proporcion8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Pvp4_Proporcion9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Pvp5_Proporcion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Pvp5_Proporcion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Pvp5_Proporcion4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Pvp5_Proporcion5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Pvp5_Proporcion6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Pvp5_Proporcion7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Pvp5_Proporcion8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Pvp5_Proporcion9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Precio_Base_Combinado1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Precio_Base_Combinado2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Precio_Base_Combinado3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Precio_Base_Combinado4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Precio_Base_Combinado5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Precio_Aux_Combinado1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Precio_Aux_Combinado2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Precio_Aux_Combinado3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Precio_Aux_Combinado4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Precio_Aux_Combinado5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Precio_Rebajas1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Precio_Rebajas2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Precio_Rebajas3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Dto_Rebajas1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Dto_Rebajas2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Dto_Rebajas3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Dto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Dto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Dto3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Dto4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Dto5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Articulo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Pvp1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Pvp2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Pvp3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Pvp4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Pvp5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Pvp1_Proporcion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Pvp1_Proporcion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Pvp1_Proporcion4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Pvp1_Proporcion5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Pvp1_Proporcion6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Pvp1_Proporcion7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Pvp1_Proporcion8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Pvp1_Proporcion9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Pvp2_Proporcion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Pvp2_Proporcion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Pvp2_Proporcion4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Pvp2_Proporcion5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Pvp2_Proporcion6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Pvp2_Proporcion7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Pvp2_Proporcion8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Pvp2_Proporcion9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Pvp3_Proporcion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Pvp3_Proporcion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Pvp3_Proporcion4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Pvp3_Proporcion5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Pvp3_Proporcion6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Pvp3_Proporcion7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Pvp3_Proporcion8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Pvp3_Proporcion9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Pvp4_Proporcion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Pvp4_Proporcion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Pvp4_Proporcion4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Pvp4_Proporcion5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Pvp4_Proporcion6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Pvp4_Proporcion7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Pvp4_Proporcion8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Pvp4_Proporcion9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Pvp5_Proporcion2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Pvp5_Proporcion3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Pvp5_Proporcion4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Pvp5_Proporcion5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Pvp5_Proporcion6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Pvp5_Proporcion7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Pvp5_Proporcion8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Pvp5_Proporcion9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Precio_Base_Combinado1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Precio_Base_Combinado2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Precio_Base_Combinado3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Precio_Base_Combinado4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Precio_Base_Combinado5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Precio_Aux_Combinado1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Precio_Aux_Combinado2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Precio_Aux_Combinado3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Precio_Aux_Combinado4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Precio_Aux_Combinado5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Precio_Rebajas1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Precio_Rebajas2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Precio_Rebajas3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Dto_Rebajas1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Dto_Rebajas2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Dto_Rebajas3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Dto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Dto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Dto3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Dto4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Dto5,Decimal)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal Pvp1 As Decimal, ByVal Pvp2 As Decimal, ByVal Pvp3 As Decimal, ByVal Pvp4 As Decimal, ByVal Pvp5 As Decimal, ByVal Pvp1_Proporcion2 As Decimal, ByVal Pvp1_Proporcion3 As Decimal, ByVal Pvp1_Proporcion4 As Decimal, ByVal Pvp1_Proporcion5 As Decimal, ByVal Pvp1_Proporcion6 As Decimal, ByVal Pvp1_Proporcion7 As Decimal, ByVal Pvp1_Proporcion8 As Decimal, ByVal Pvp1_Proporcion9 As Decimal, ByVal Pvp2_Proporcion2 As Decimal, ByVal Pvp2_Proporcion3 As Decimal, ByVal Pvp2_Proporcion4 As Decimal, ByVal Pvp2_Proporcion5 As Decimal, ByVal Pvp2_Proporcion6 As Decimal, ByVal Pvp2_Proporcion7 As Decimal, ByVal Pvp2_Proporcion8 As Decimal, ByVal Pvp2_Proporcion9 As Decimal, ByVal Pvp3_Proporcion2 As Decimal, ByVal Pvp3_Proporcion3 As Decimal, ByVal Pvp3_Proporcion4 As Decimal, ByVal Pvp3_Proporcion5 As Decimal, ByVal Pvp3_Proporcion6 As Decimal, ByVal Pvp3_Proporcion7 As Decimal, ByVal Pvp3_Proporcion8 As Decimal, ByVal Pvp3_Proporcion9 As Decimal, ByVal Pvp4_Proporcion2 As Decimal, ByVal Pvp4_Proporcion3 As Decimal, ByVal Pvp4_Proporcion4 As Decimal, ByVal Pvp4_Proporcion5 As Decimal, ByVal Pvp4_Proporcion6 As Decimal, ByVal Pvp4_Proporcion7 As Decimal, ByVal Pvp4_Proporcion8 As Decimal, ByVal Pvp4_Proporcion9 As Decimal, ByVal Pvp5_Proporcion2 As Decimal, ByVal Pvp5_Proporcion3 As Decimal, ByVal Pvp5_Proporcion4 As Decimal, ByVal Pvp5_Proporcion5 As Decimal, ByVal Pvp5_Proporcion6 As Decimal, ByVal Pvp5_Proporcion7 As Decimal, ByVal Pvp5_Proporcion8 As Decimal, ByVal Pvp5_Proporcion9 As Decimal, ByVal Precio_Base_Combinado1 As Decimal, ByVal Precio_Base_Combinado2 As Decimal, ByVal Precio_Base_Combinado3 As Decimal, ByVal Precio_Base_Combinado4 As Decimal, ByVal Precio_Base_Combinado5 As Decimal, ByVal Precio_Aux_Combinado1 As Decimal, ByVal Precio_Aux_Combinado2 As Decimal, ByVal Precio_Aux_Combinado3 As Decimal, ByVal Precio_Aux_Combinado4 As Decimal, ByVal Precio_Aux_Combinado5 As Decimal, ByVal Precio_Rebajas1 As Decimal, ByVal Precio_Rebajas2 As Decimal, ByVal Precio_Rebajas3 As Decimal, ByVal Dto_Rebajas1 As Decimal, ByVal Dto_Rebajas2 As Decimal, ByVal Dto_Rebajas3 As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Dto3 As Decimal, ByVal Dto4 As Decimal, ByVal Dto5 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Perfil As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Articulo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Pvp1 As Decimal, ByVal Original_Pvp2 As Decimal, ByVal Original_Pvp3 As Decimal, ByVal Original_Pvp4 As Decimal, ByVal Original_Pvp5 As Decimal, ByVal Original_Pvp1_Proporcion2 As Decimal, ByVal Original_Pvp1_Proporcion3 As Decimal, ByVal Original_Pvp1_Proporcion4 As Decimal, ByVal Original_Pvp1_Proporcion5 As Decimal, ByVal Original_Pvp1_Proporcion6 As Decimal, ByVal Original_Pvp1_Proporcion7 As Decimal, ByVal Original_Pvp1_Proporcion8 As Decimal, ByVal Original_Pvp1_Proporcion9 As Decimal, ByVal Original_Pvp2_Proporcion2 As Decimal, ByVal Original_Pvp2_Proporcion3 As Decimal, ByVal Original_Pvp2_Proporcion4 As Decimal, ByVal Original_Pvp2_Proporcion5 As Decimal, ByVal Original_Pvp2_Proporcion6 As Decimal, ByVal Original_Pvp2_Proporcion7 As Decimal, ByVal Original_Pvp2_Proporcion8 As Decimal, ByVal Original_Pvp2_Proporcion9 As Decimal, ByVal Original_Pvp3_Proporcion2 As Decimal, ByVal Original_Pvp3_Proporcion3 As Decimal, ByVal Original_Pvp3_Proporcion4 As Decimal, ByVal Original_Pvp3_Proporcion5 As Decimal, ByVal Original_Pvp3_Proporcion6 As Decimal, ByVal Original_Pvp3_Proporcion7 As Decimal, ByVal Original_Pvp3_Proporcion8 As Decimal, ByVal Original_Pvp3_Proporcion9 As Decimal, ByVal Original_Pvp4_Proporcion2 As Decimal, ByVal Original_Pvp4_Proporcion3 As Decimal, ByVal Original_Pvp4_Proporcion4 As Decimal, ByVal Original_Pvp4_Proporcion5 As Decimal, ByVal Original_Pvp4_Proporcion6 As Decimal, ByVal Original_Pvp4_Proporcion7 As Decimal, ByVal Original_Pvp4_Proporcion8 As Decimal, ByVal Original_Pvp4_Proporcion9 As Decimal, ByVal Original_Pvp5_Proporcion2 As Decimal, ByVal Original_Pvp5_Proporcion3 As Decimal, ByVal Original_Pvp5_Proporcion4 As Decimal, ByVal Original_Pvp5_Proporcion5 As Decimal, ByVal Original_Pvp5_Proporcion6 As Decimal, ByVal Original_Pvp5_Proporcion7 As Decimal, ByVal Original_Pvp5_Proporcion8 As Decimal, ByVal Original_Pvp5_Proporcion9 As Decimal, ByVal Original_Precio_Base_Combinado1 As Decimal, ByVal Original_Precio_Base_Combinado2 As Decimal, ByVal Original_Precio_Base_Combinado3 As Decimal, ByVal Original_Precio_Base_Combinado4 As Decimal, ByVal Original_Precio_Base_Combinado5 As Decimal, ByVal Original_Precio_Aux_Combinado1 As Decimal, ByVal Original_Precio_Aux_Combinado2 As Decimal, ByVal Original_Precio_Aux_Combinado3 As Decimal, ByVal Original_Precio_Aux_Combinado4 As Decimal, ByVal Original_Precio_Aux_Combinado5 As Decimal, ByVal Original_Precio_Rebajas1 As Decimal, ByVal Original_Precio_Rebajas2 As Decimal, ByVal Original_Precio_Rebajas3 As Decimal, ByVal Original_Dto_Rebajas1 As Decimal, ByVal Original_Dto_Rebajas2 As Decimal, ByVal Original_Dto_Rebajas3 As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Dto3 As Decimal, ByVal Original_Dto4 As Decimal, ByVal Original_Dto5 As Decimal) As Integer
            Return Me.Update(Original_Codigo, Original_Perfil, Original_Tipo, Original_Linea, Articulo, Descripcion, Pvp1, Pvp2, Pvp3, Pvp4, Pvp5, Pvp1_Proporcion2, Pvp1_Proporcion3, Pvp1_Proporcion4, Pvp1_Proporcion5, Pvp1_Proporcion6, Pvp1_Proporcion7, Pvp1_Proporcion8, Pvp1_Proporcion9, Pvp2_Proporcion2, Pvp2_Proporcion3, Pvp2_Proporcion4, Pvp2_Proporcion5, Pvp2_Proporcion6, Pvp2_Proporcion7, Pvp2_Proporcion8, Pvp2_Proporcion9, Pvp3_Proporcion2, Pvp3_Proporcion3, Pvp3_Proporcion4, Pvp3_Proporcion5, Pvp3_Proporcion6, Pvp3_Proporcion7, Pvp3_Proporcion8, Pvp3_Proporcion9, Pvp4_Proporcion2, Pvp4_Proporcion3, Pvp4_Proporcion4, Pvp4_Proporcion5, Pvp4_Proporcion6, Pvp4_Proporcion7, Pvp4_Proporcion8, Pvp4_Proporcion9, Pvp5_Proporcion2, Pvp5_Proporcion3, Pvp5_Proporcion4, Pvp5_Proporcion5, Pvp5_Proporcion6, Pvp5_Proporcion7, Pvp5_Proporcion8, Pvp5_Proporcion9, Precio_Base_Combinado1, Precio_Base_Combinado2, Precio_Base_Combinado3, Precio_Base_Combinado4, Precio_Base_Combinado5, Precio_Aux_Combinado1, Precio_Aux_Combinado2, Precio_Aux_Combinado3, Precio_Aux_Combinado4, Precio_Aux_Combinado5, Precio_Rebajas1, Precio_Rebajas2, Precio_Rebajas3, Dto_Rebajas1, Dto_Rebajas2, Dto_Rebajas3, Dto1, Dto2, Dto3, Dto4, Dto5, Original_Codigo, Original_Perfil, Original_Tipo, Original_Linea, Original_Articulo, Original_Descripcion, Original_Pvp1, Original_Pvp2, Original_Pvp3, Original_Pvp4, Original_Pvp5, Original_Pvp1_Proporcion2, Original_Pvp1_Proporcion3, Original_Pvp1_Proporcion4, Original_Pvp1_Proporcion5, Original_Pvp1_Proporcion6, Original_Pvp1_Proporcion7, Original_Pvp1_Proporcion8, Original_Pvp1_Proporcion9, Original_Pvp2_Proporcion2, Original_Pvp2_Proporcion3, Original_Pvp2_Proporcion4, Original_Pvp2_Proporcion5, Original_Pvp2_Proporcion6, Original_Pvp2_Proporcion7, Original_Pvp2_Proporcion8, Original_Pvp2_Proporcion9, Original_Pvp3_Proporcion2, Original_Pvp3_Proporcion3, Original_Pvp3_Proporcion4, Original_Pvp3_Proporcion5, Original_Pvp3_Proporcion6, Original_Pvp3_Proporcion7, Original_Pvp3_Proporcion8, Original_Pvp3_Proporcion9, Original_Pvp4_Proporcion2, Original_Pvp4_Proporcion3, Original_Pvp4_Proporcion4, Original_Pvp4_Proporcion5, Original_Pvp4_Proporcion6, Original_Pvp4_Proporcion7, Original_Pvp4_Proporcion8, Original_Pvp4_Proporcion9, Original_Pvp5_Proporcion2, Original_Pvp5_Proporcion3, Original_Pvp5_Proporcion4, Original_Pvp5_Proporcion5, Original_Pvp5_Proporcion6, Original_Pvp5_Proporcion7, Original_Pvp5_Proporcion8, Original_Pvp5_Proporcion9, Original_Precio_Base_Combinado1, Original_Precio_Base_Combinado2, Original_Precio_Base_Combinado3, Original_Precio_Base_Combinado4, Original_Precio_Base_Combinado5, Original_Precio_Aux_Combinado1, Original_Precio_Aux_Combinado2, Original_Precio_Aux_Combinado3, Original_Precio_Aux_Combinado4, Original_Precio_Aux_Combinado5, Original_Precio_Rebajas1, Original_Precio_Rebajas2, Original_Precio_Rebajas3, Original_Dto_Rebajas1, Original_Dto_Rebajas2, Original_Dto_Rebajas3, Original_Dto1, Original_Dto2, Original_Dto3, Original_Dto4, Original_Dto5)
        End Function
    End Class
    
End Namespace
