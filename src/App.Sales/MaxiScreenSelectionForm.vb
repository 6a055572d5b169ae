' Shows a page of option keys filled from a group table and hands the operator's choice back
' through LaMaxi and the form's DialogResult. LlamarForm stores the table and position values, and
' the Load handler then runs VerMaxipantalla, which walks KeyPanel's controls and labels each key
' from the row whose ordinal matches its place, also looking up an outer text per key in the
' database. A left click records the key's programmed code and closes with OK. A right click looks
' for a key whose text starts with the clicked text and, on a match, records a fixed word-start
' marker instead. Exit, next and previous close with Cancel, Retry and Ignore, and every click
' handler first zeroes the shared inactivity counters.
Imports CapaUtil
Imports CapaUtil.ModTiposTpv
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil.zModTiposTPV
Imports CapaTpv

Public Class MaxiScreenSelectionForm
    Inherits FormBaseVisualConPie
    Dim TeclaObject As Object
    Dim PulsacionDoble As Boolean
    ''' <summary>
    ''' Group rows read by VerMaxipantalla: each needs ordinal, Descripcion and CTecla columns, and
    ''' the table must hold at least one row because Rows(0) is read without a check.
    ''' </summary>
    Dim dtGr As DataTable
    Dim Posicion As Integer 'variable que sirve para saber que tecla, de la segunda bateria de teclas, ha sido pulsada
    Dim PosicionMaxi As Integer ' Posicion de las teclas de la de maxipantallas

#Region "Formulario"
    ''' <summary>
    ''' Stores the arguments before calling the base LlamarForm, so they are in place for
    ''' VerMaxipantalla, which the Load handler runs; it returns whatever the base call returns.
    ''' </summary>
    Public Overloads Function LlamarForm(ByVal Grupo As DataTable, _
                                         ByVal Posicion As Integer, _
                                         ByVal PosTeclaMaxi As Integer) _
                                         As Object
        Me.dtGr = Grupo
        Me.Posicion = Posicion
        Me.PosicionMaxi = PosTeclaMaxi
        Return MyBase.LlamarForm()
    End Function

    Private Sub MaxiScreenSelectionForm_GotFocus(ByVal Sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        ' Each focus gain stops and disposes the previous timer, then creates and starts a new one
        ' of TIEMPO_INACTIVIDAD milliseconds, which LostFocus stops.
        If Me.Timer_Inactividad IsNot Nothing Then
            Me.Timer_Inactividad.Stop()
            Me.Timer_Inactividad.Dispose()
        End If
        Me.Timer_Inactividad = New System.Timers.Timer(Me.TIEMPO_INACTIVIDAD)
        Me.Timer_Inactividad.Start()

    End Sub

    Private Sub MaxiScreenSelectionForm_LostFocus(ByVal Sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus
        ' Stops, without disposing, the timer started in GotFocus; the next GotFocus disposes it
        ' and creates a fresh one.
        Me.Timer_Inactividad.Stop()

    End Sub

    'CARGA
    Private Sub MaxiScreenSelectionForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.VerMaxipantalla()
    End Sub

    ''' <summary>
    ''' Fills KeyPanel's keys in control order, using IContador as the ordinal sought for the
    ''' current control. The first control visited is never filled: IContador is 0 there and is only
    ''' raised to 1. With V0146 this happens only when Posicion equals ValorTeclado or ValorLector,
    ''' whose branches do the same work; V0147 ignores Posicion, and any other version leaves every
    ''' key as designed.
    ''' </summary>
    Private Sub VerMaxipantalla()
        Dim IContador As Integer = 0
        For Each ctrl As Control In KeyPanel.Controls


            Select Case VS_Version
                Case VersionesBD.V0146
                    If Posicion = VariablesTPV.ValorTeclado Then
                        ' When the first row's ordinal is 1 the rows are treated as one per key:
                        ' all rows are scanned for each control and the counter advances once per
                        ' control, so control k gets ordinal k. Example: rows with ordinals 1, 2,
                        ' 3 fill the second, third and fourth controls. If several rows share an
                        ' ordinal, each is applied in turn and the last one's text stays on the
                        ' key.
                        If dtGr.Rows(0).Item("ordinal") = 1 Then
                            If IContador >= 1 Then
                                For Each Registro As DataRow In dtGr.Rows
                                    If Registro.Item("ordinal") = IContador Then
                                        ' Every control that receives a row must be a zLaTecla,
                                        ' otherwise DirectCast throws InvalidCastException.
                                        Dim LaTecla As zLaTecla = DirectCast(ctrl, zLaTecla)
                                        LaTecla.Text = Registro.Item("Descripcion")
                                        LaTecla.CodTeclaProgramada = Registro.Item("CTecla")
                                        'NUEVO PARA EL TEXTO EXTERIOR DE LAS TECLAS
                                        Dim dtDatosTecla As DataTable
                                        ' A new BdDatosPropiedades in EnConsultaTPV state is
                                        ' created for each filled key and disposed right after the
                                        ' lookup, which is keyed by the description just written
                                        ' to the key; when no row comes back, TextoExterior keeps
                                        ' its previous value.
                                        Dim BdTpvCalratix As BdDatosPropiedades
                                        BdTpvCalratix = New BdDatosPropiedades(EstadoConexionTPV.EnConsultaTPV)
                                        dtDatosTecla = BdTpvCalratix.TpvObtenerDatosTecla(LaTecla.Text)

                                        If dtDatosTecla.Rows.Count > 0 Then
                                            LaTecla.TextoExterior = dtDatosTecla.Rows(0).Item("Descripcion2")
                                        End If
                                        BdTpvCalratix.Dispose()

                                        ' Passes the labelled key to RegistrarTeclaEnVisTeclas
                                        ' once per applied row, after all its properties are set.
                                        RegistrarTeclaEnVisTeclas(LaTecla)
                                    End If
                                Next
                                IContador += 1
                            Else
                                IContador += 1
                            End If

                        Else
                            If IContador >= 1 Then
                                ' Here only rows with this ordinal and a non-null Descripcion are
                                ' used, and the counter advances inside the loop, once per applied
                                ' row. When no row matches, the counter keeps its value and the
                                ' next control is looked up with the same ordinal: if ordinal 3
                                ' has no row, the control that queried 3 and the one after it both
                                ' query 3.
                                For Each Registro As DataRow In dtGr.Select("ordinal = " & IContador & " and Descripcion IS NOT NULL")
                                    Dim LaTecla As zLaTecla = DirectCast(ctrl, zLaTecla)
                                    LaTecla.Text = Registro.Item("Descripcion")
                                    LaTecla.CodTeclaProgramada = Registro.Item("CTecla")
                                    'NUEVO PARA EL TEXTO EXTERIOR DE LAS TECLAS
                                    Dim dtDatosTecla As DataTable
                                    Dim BdTpvCalratix As BdDatosPropiedades
                                    BdTpvCalratix = New BdDatosPropiedades(EstadoConexionTPV.EnConsultaTPV)
                                    dtDatosTecla = BdTpvCalratix.TpvObtenerDatosTecla(LaTecla.Text)

                                    If dtDatosTecla.Rows.Count > 0 Then
                                        LaTecla.TextoExterior = dtDatosTecla.Rows(0).Item("Descripcion2")
                                    End If
                                    BdTpvCalratix.Dispose()

                                    RegistrarTeclaEnVisTeclas(LaTecla)


                                    IContador += 1
                                Next

                            Else
                                IContador += 1
                            End If
                        End If
                    ElseIf Posicion = VariablesTPV.ValorLector Then

                        ' Same two filling strategies as the keyboard branch above, applied when
                        ' Posicion is ValorLector.
                        If dtGr.Rows(0).Item("ordinal") = 1 Then
                            If IContador >= 1 Then
                                For Each Registro As DataRow In dtGr.Rows
                                    If Registro.Item("ordinal") = IContador Then
                                        Dim LaTecla As zLaTecla = DirectCast(ctrl, zLaTecla)
                                        LaTecla.Text = Registro.Item("Descripcion")
                                        LaTecla.CodTeclaProgramada = Registro.Item("CTecla")
                                        'NUEVO PARA EL TEXTO EXTERIOR DE LAS TECLAS
                                        Dim dtDatosTecla As DataTable
                                        Dim BdTpvCalratix As BdDatosPropiedades
                                        BdTpvCalratix = New BdDatosPropiedades(EstadoConexionTPV.EnConsultaTPV)
                                        dtDatosTecla = BdTpvCalratix.TpvObtenerDatosTecla(LaTecla.Text)

                                        If dtDatosTecla.Rows.Count > 0 Then
                                            LaTecla.TextoExterior = dtDatosTecla.Rows(0).Item("Descripcion2")
                                        End If
                                        BdTpvCalratix.Dispose()

                                        RegistrarTeclaEnVisTeclas(LaTecla)

                                    End If
                                Next
                                IContador += 1
                            Else
                                IContador += 1
                            End If
                        Else
                            If IContador >= 1 Then
                                For Each Registro As DataRow In dtGr.Select("ordinal = " & IContador & " and Descripcion IS NOT NULL")
                                    Dim LaTecla As zLaTecla = DirectCast(ctrl, zLaTecla)
                                    LaTecla.Text = Registro.Item("Descripcion")
                                    LaTecla.CodTeclaProgramada = Registro.Item("CTecla")
                                    'NUEVO PARA EL TEXTO EXTERIOR DE LAS TECLAS
                                    Dim dtDatosTecla As DataTable
                                    Dim BdTpvCalratix As BdDatosPropiedades
                                    BdTpvCalratix = New BdDatosPropiedades(EstadoConexionTPV.EnConsultaTPV)
                                    dtDatosTecla = BdTpvCalratix.TpvObtenerDatosTecla(LaTecla.Text)

                                    If dtDatosTecla.Rows.Count > 0 Then
                                        LaTecla.TextoExterior = dtDatosTecla.Rows(0).Item("Descripcion2")
                                    End If
                                    BdTpvCalratix.Dispose()


                                    RegistrarTeclaEnVisTeclas(LaTecla)

                                    IContador += 1

                                Next
                            Else
                                IContador += 1
                            End If
                        End If
                    End If
                Case VersionesBD.V0147
                    ' V0147 runs the same two filling strategies without checking Posicion.
                    If dtGr.Rows(0).Item("ordinal") = 1 Then
                        If IContador >= 1 Then
                            For Each Registro As DataRow In dtGr.Rows
                                If Registro.Item("ordinal") = IContador Then
                                    Dim LaTecla As zLaTecla = DirectCast(ctrl, zLaTecla)
                                    LaTecla.Text = Registro.Item("Descripcion")
                                    LaTecla.CodTeclaProgramada = Registro.Item("CTecla")
                                    'NUEVO PARA EL TEXTO EXTERIOR DE LAS TECLAS
                                    Dim dtDatosTecla As DataTable
                                    Dim BdTpvCalratix As BdDatosPropiedades
                                    BdTpvCalratix = New BdDatosPropiedades(EstadoConexionTPV.EnConsultaTPV)
                                    dtDatosTecla = BdTpvCalratix.TpvObtenerDatosTecla(LaTecla.Text)

                                    If dtDatosTecla.Rows.Count > 0 Then
                                        LaTecla.TextoExterior = dtDatosTecla.Rows(0).Item("Descripcion2")
                                    End If
                                    BdTpvCalratix.Dispose()

                                    RegistrarTeclaEnVisTeclas(LaTecla)

                                End If
                            Next
                            IContador += 1
                        Else
                            IContador += 1
                        End If
                    Else
                        If IContador >= 1 Then
                            For Each Registro As DataRow In dtGr.Select("ordinal = " & IContador & " and Descripcion IS NOT NULL")
                                Dim LaTecla As zLaTecla = DirectCast(ctrl, zLaTecla)
                                LaTecla.Text = Registro.Item("Descripcion")
                                LaTecla.CodTeclaProgramada = Registro.Item("CTecla")
                                'NUEVO PARA EL TEXTO EXTERIOR DE LAS TECLAS
                                Dim dtDatosTecla As DataTable
                                Dim BdTpvCalratix As BdDatosPropiedades
                                BdTpvCalratix = New BdDatosPropiedades(EstadoConexionTPV.EnConsultaTPV)
                                dtDatosTecla = BdTpvCalratix.TpvObtenerDatosTecla(LaTecla.Text)

                                If dtDatosTecla.Rows.Count > 0 Then
                                    LaTecla.TextoExterior = dtDatosTecla.Rows(0).Item("Descripcion2")
                                End If
                                BdTpvCalratix.Dispose()

                                RegistrarTeclaEnVisTeclas(LaTecla)

                                IContador += 1

                            Next
                        Else
                            IContador += 1
                        End If
                    End If

            End Select
        Next
    End Sub

    'SELECCION TECLAS
    Private Sub Opc_Click(sender As Object, e As EventArgs) Handles _
        OptionKey1.ClickIzq, OptionKey16.ClickIzq, OptionKey2.ClickIzq, OptionKey17.ClickIzq, OptionKey3.ClickIzq, OptionKey18.ClickIzq, OptionKey4.ClickIzq, OptionKey19.ClickIzq, _
        OptionKey5.ClickIzq, OptionKey20.ClickIzq, OptionKey6.ClickIzq, OptionKey21.ClickIzq, OptionKey7.ClickIzq, OptionKey22.ClickIzq, OptionKey8.ClickIzq, OptionKey23.ClickIzq, _
        OptionKey9.ClickIzq, OptionKey24.ClickIzq, OptionKey10.ClickIzq, OptionKey11.ClickIzq, OptionKey12.ClickIzq, OptionKey13.ClickIzq, OptionKey14.ClickIzq, OptionKey15.ClickIzq

        ' Zeroing both shared inactivity counters on each click counts the press as operator
        ' activity; the same pair is reset by every button handler below.
        VS_InactividadMaxima = 0
        VS_InactividadMaximaForm = 0

        ' The choice is handed back in LaMaxi: the programmed key code, the Grupo_Maxi type and
        ' the caption shown on the key.
        LaMaxi.CodTecla = CType(sender, zTeclaBase).CodTeclaProgramada
        LaMaxi.CodTeclaTipo = Grupo_Maxi
        LaMaxi.DescripcionMaxi = DirectCast(sender, zTeclaBase).Text
        ' Setting DialogResult before Close makes OK the outcome of this form.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    'PRINCIPIO TEXTO
    Private Sub Opc_ClickDer(sender As Object, e As EventArgs) Handles OptionKey1.ClickDer, OptionKey16.ClickDer, OptionKey2.ClickDer, OptionKey17.ClickDer, OptionKey3.ClickDer, OptionKey18.ClickDer, OptionKey4.ClickDer, OptionKey19.ClickDer, _
        OptionKey5.ClickDer, OptionKey20.ClickDer, OptionKey6.ClickDer, OptionKey21.ClickDer, OptionKey7.ClickDer, OptionKey22.ClickDer, OptionKey8.ClickDer, OptionKey23.ClickDer, _
        OptionKey9.ClickDer, OptionKey24.ClickDer, OptionKey10.ClickDer, OptionKey11.ClickDer, OptionKey12.ClickDer, OptionKey13.ClickDer, OptionKey14.ClickDer, OptionKey15.ClickDer

        VS_InactividadMaxima = 0
        VS_InactividadMaximaForm = 0

        Dim TR As String
        TR = CType(sender, zTeclaBase).Text

        Dim IndicadorPosicion As Integer
        Dim TeclaPalabra As zLaTecla

        ' Searches the keys named Opc1 to Opc24 in OptionKey1's panel for the first whose text
        ' begins with the clicked key's text, as IndexOf returns 0 only for a prefix match.
        ' Example: a clicked text PAN gives 0 against PANADERIA but 2 against EMPANADA. An empty
        ' clicked text matches the first key searched, since IndexOf of an empty string is 0.
        For i As Integer = 1 To 24 'principio de cadena
            TeclaPalabra = CType(OptionKey1.Parent, Panel).Controls("Opc" & i)
            IndicadorPosicion = TeclaPalabra.Text.IndexOf(TR)
            If IndicadorPosicion = 0 Then
                Exit For
            End If
        Next

        ' After the loop the variable holds the result for the last key checked, so it is 0 only
        ' when some key matched; otherwise the form stays open and LaMaxi is not written.
        If IndicadorPosicion = 0 Then
            ' A match returns a marker instead of a key: code -1, type Grupo_Gr2 and the fixed
            ' description PALABRA_INICIO, which differ from the Grupo_Maxi type a left click
            ' writes.
            LaMaxi.CodTecla = -1
            LaMaxi.CodTeclaTipo = Grupo_Gr2
            LaMaxi.DescripcionMaxi = "PALABRA_INICIO"

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    'END
    Private Sub ExitButton_Click(sender As System.Object, e As System.EventArgs) Handles ExitButton.Click
        VS_InactividadMaxima = 0
        VS_InactividadMaximaForm = 0

        ' Cancel means leaving without a choice; LaMaxi is not touched here.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub NextButton_Click(sender As System.Object, e As System.EventArgs) Handles NextButton.Click
        VS_InactividadMaxima = 0
        VS_InactividadMaximaForm = 0

        ' Retry is the result this form gives for the next-page button, which keeps it apart from
        ' Ignore for previous and Cancel for exit.
        Me.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.Close()
    End Sub

    Private Sub PreviousButton_Click(sender As System.Object, e As System.EventArgs) Handles PreviousButton.Click
        VS_InactividadMaxima = 0
        VS_InactividadMaximaForm = 0

        ' Ignore stands for the previous-page button; like the other closes, it leaves LaMaxi as
        ' it was.
        Me.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Close()
    End Sub

#End Region

End Class
