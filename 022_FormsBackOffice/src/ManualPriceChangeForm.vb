Partial Public Class ManualPriceChangeForm

#Region "Variables"

    Private nCambioCoste As Boolean = False

    Private WithEvents focusManager As CapaUtil.zClsFoco


    Private eArt As CapaDatos_Gestion.clsArticulo

#End Region

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        AsignarProyectoRecursos(Me)

    End Sub

    ''' <summary>
    ''' Write-only; the form reads the article only on Load and when restoring prices.
    ''' </summary>
    Public Overloads WriteOnly Property Art() As CapaDatos_Gestion.clsArticulo
        Set(ByVal Value As CapaDatos_Gestion.clsArticulo)
            eArt = Value
        End Set
    End Property

    Private Sub SelecInicial()
        ' The article must be assigned through Art before the form loads.
        With eArt
            OriginalPriceValue1.Value = .VP_PreVenta
            OriginalPriceValue2.Value = .VP_PreVenta2
            OriginalPriceValue3.Value = .VP_PreVenta3
            OriginalPriceValue4.Value = .VP_PreVenta4
            OriginalPriceValue5.Value = .VP_PreVenta5

            FinalPriceInput1.Value = .VP_PreVenta
            FinalPriceInput2.Value = .VP_PreVenta2
            FinalPriceInput3.Value = .VP_PreVenta3
            FinalPriceInput4.Value = .VP_PreVenta4
            FinalPriceInput5.Value = .VP_PreVenta5

            AmountValue.Value = .VLCosteUdArticulo.ToString
            DiscountValue.Value = 1
            NewCostValue.Value = .VPCosteValoracion.ToString
            OldCostValue.Value = .VPCosteMedio.ToString

            ' The editors are registered in price order, one to five.
            mtoVincularFoco()
            mtoEnlazarFoco(FinalPriceInput1, focusManager)

        End With
    End Sub

    Private Sub iniLfoc()
        focusManager = New CapaUtil.zClsFoco

    End Sub

    Private Sub mtoVincularFoco()
        With focusManager
            .mtoAddFoco(FinalPriceInput1)
            .mtoAddFoco(FinalPriceInput2)
            .mtoAddFoco(FinalPriceInput3)
            .mtoAddFoco(FinalPriceInput4)
            .mtoAddFoco(FinalPriceInput5)
        End With

    End Sub

    Private Sub mtoEnlazarFoco(ByVal edt As Infragistics.Win.UltraWinEditors.UltraNumericEditor, ByVal lfoc As CapaUtil.zClsFoco)
        edt.Focus()
        lfoc.mtoFocoEdicion(edt)

    End Sub


#Region "Grabar"
    Private mo_SQL As BasicoSql.clsInstruc
    Private mo_MSQL As clsInstrucP

    Private Sub mtoGrabar()

        mo_SQL = New BasicoSql.clsInstruc(sAp)
        mo_MSQL = mo_SQL.oInst

        Dim tx As String

        Dim col As String

        tx = "Update articulo Set "

        col = "VP_PreVenta"
        tx = tx & col & " = " & mo_MSQL.mFixValorNumeric(FinalPriceInput1.Value, False) & ", "

        col = "VP_PreVenta2"
        tx = tx & col & " = " & mo_MSQL.mFixValorNumeric(FinalPriceInput2.Value, False) & ", "

        col = "VP_PreVenta3"
        tx = tx & col & " = " & mo_MSQL.mFixValorNumeric(FinalPriceInput3.Value, False) & ", "

        col = "VP_PreVenta4"
        tx = tx & col & " = " & mo_MSQL.mFixValorNumeric(FinalPriceInput4.Value, False) & ", "

        col = "VP_PreVenta5"
        ' The last column ends with a space, not a comma, so the Where clause follows directly.
        tx = tx & col & " = " & mo_MSQL.mFixValorNumeric(FinalPriceInput5.Value, False) & " "

        ' Single quotes are doubled so the article code stays inside the SQL literal.
        tx = tx & "Where CodArticulo = '" & Replace(eArt.VPCodArticulo, "'", "''") & "'"

        Try
            CapaDatos.clsDatos.mFtxTransactSql(tx)

        Catch ex As Exception
            ' The error is shown and not rethrown, so Grabar still sets OK and closes.
            ShowError(ex)
            Exit Sub
        End Try

    End Sub

    Private Sub Grabar()
        mtoGrabar()

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

#End Region


    Private Sub txt1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FinalPriceInput1.KeyPress, FinalPriceInput2.KeyPress, FinalPriceInput3.KeyPress,
                                                                                                          FinalPriceInput4.KeyPress, FinalPriceInput5.KeyPress

        Select Case e.KeyChar
            Case ChrW(Keys.Return)
                ' Matches the designer Name ("txt1"…); Enter in txt5 has no next field, but the
                ' key is still marked handled.
                Select Case sender.Name
                    Case "txt1"
                        focusManager.mtoFocoEdicion(FinalPriceInput2)
                    Case "txt2"
                        focusManager.mtoFocoEdicion(FinalPriceInput3)
                    Case "txt3"
                        focusManager.mtoFocoEdicion(FinalPriceInput4)
                    Case "txt4"
                        focusManager.mtoFocoEdicion(FinalPriceInput5)
                End Select
                e.Handled = True
        End Select

    End Sub

    Private Sub OnLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The focus manager must exist before SelecInicial, which registers the editors with it.
        iniLfoc()
        SelecInicial()
    End Sub

    Private Sub lblCoste_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmountValue.DoubleClick, DiscountValue.DoubleClick, NewCostValue.DoubleClick,
                                                                                                        OldCostValue.DoubleClick, OriginalPriceValue5.DoubleClick, OriginalPriceValue4.DoubleClick,
                                                                                                        OriginalPriceValue3.DoubleClick, OriginalPriceValue2.DoubleClick, OriginalPriceValue1.DoubleClick

        ' Every double-click on any value label flips this flag, even when no case below matches,
        ' so which branch runs depends on the count of earlier double-clicks.
        nCambioCoste = Not nCambioCoste
        If nCambioCoste Then
            ' Matches the designer Name strings ("lblC1", "lbl1"…), not the field names, so
            ' renaming a control's Name breaks these cases.
            Select Case sender.name
                Case "lblC1"
                    ' Markups of 15, 60, 70, 80 and 90 percent over the unit amount; a unit amount
                    ' of 10 gives 11.5, 16, 17, 18 and 19.
                    FinalPriceInput1.Value = AmountValue.Value + (AmountValue.Value * 0.15)
                    FinalPriceInput2.Value = AmountValue.Value + (AmountValue.Value * 0.6)
                    FinalPriceInput3.Value = AmountValue.Value + (AmountValue.Value * 0.7)
                    FinalPriceInput4.Value = AmountValue.Value + (AmountValue.Value * 0.8)
                    FinalPriceInput5.Value = AmountValue.Value + (AmountValue.Value * 0.9)
            End Select
        Else
            Select Case sender.name

                Case "lbl1"
                    FinalPriceInput1.Value = eArt.VP_PreVenta
                Case "lbl2"
                    FinalPriceInput2.Value = eArt.VP_PreVenta2
                Case "lbl3"
                    FinalPriceInput3.Value = eArt.VP_PreVenta3
                Case "lbl4"
                    FinalPriceInput4.Value = eArt.VP_PreVenta4
                Case "lbl5"
                    FinalPriceInput5.Value = eArt.VP_PreVenta5
            End Select
        End If

    End Sub

    Private Sub OnAceptar(ByVal Sender As Object, ByVal Ev As EventArgs) Handles AcceptButton.Click
        Grabar()

    End Sub

End Class
