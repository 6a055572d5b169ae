' A dialog that shows an article's five sale prices and cost figures, lets the user edit five
' final prices, and writes them back to the articulo table in one UPDATE. The caller must set Art
' before the form loads, because Load first creates the focus manager and then SelecInicial reads
' eArt and registers the price inputs with that manager. Enter moves focus through the inputs.
' Double-clicking a summary label either applies markups or restores an original price. Accept
' saves, sets DialogResult to OK and closes.
Partial Public Class ManualPriceChangeForm

#Region "Variables"

    ''' <summary>
    ''' Flipped on every double-click of a summary label and never reset. It starts False, so the
    ''' first double-click applies markups and the next one restores.
    ''' </summary>
    Private nCambioCoste As Boolean = False

    ''' <summary>
    ''' Created in iniLfoc during Load. Every Enfocar call relies on it already existing.
    ''' </summary>
    Private WithEvents focusManager As CapaUtil.zClsFoco


    ''' <summary>
    ''' Assigned only through Art. SelecInicial, the restore branch and the WHERE clause of
    ''' mtoGrabar all dereference it.
    ''' </summary>
    Private eArt As CapaDatosProcesos.ArticuloMantenimiento

#End Region

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        Me.Icon = CapaUtil.zClsAplicacion.IconoDeLaAplicacion

    End Sub

    Public Overloads WriteOnly Property Art() As CapaDatosProcesos.ArticuloMantenimiento
        Set(ByVal Value As CapaDatosProcesos.ArticuloMantenimiento)
            eArt = Value
        End Set
    End Property

    ''' <summary>
    ''' The original labels and the editable inputs start from the same PVP values, so saving
    ''' without edits writes back the current prices. DiscountValue always starts at 1.
    ''' </summary>
    Private Sub SelecInicial()
        With eArt
            OriginalPriceValue1.Value = .Article.PVP1
            OriginalPriceValue2.Value = .Article.PVP2
            OriginalPriceValue3.Value = .Article.PVP3
            OriginalPriceValue4.Value = .Article.PVP4
            OriginalPriceValue5.Value = .Article.PVP5

            FinalPriceInput1.Value = .Article.PVP1
            FinalPriceInput2.Value = .Article.PVP2
            FinalPriceInput3.Value = .Article.PVP3
            FinalPriceInput4.Value = .Article.PVP4
            FinalPriceInput5.Value = .Article.PVP5

            AmountValue.Value = .Article.UPC.ToString
            DiscountValue.Value = 1
            NewCostValue.Value = .Article.Coste_Manual.ToString
            OldCostValue.Value = .Article.PMC.ToString

            ' The inputs are registered with the manager before the first input is focused.
            mtoVincularFoco()
            mtoEnlazarFoco(FinalPriceInput1, focusManager)

        End With
    End Sub

    Private Sub iniLfoc()
        focusManager = New CapaUtil.zClsFoco

    End Sub

    Private Sub mtoVincularFoco()
        With focusManager
            .Add(FinalPriceInput1)
            .Add(FinalPriceInput2)
            .Add(FinalPriceInput3)
            .Add(FinalPriceInput4)
            .Add(FinalPriceInput5)
        End With

    End Sub

    ''' <summary>
    ''' Gives the control Windows focus, then tells the focus manager which control is current.
    ''' </summary>
    Private Sub mtoEnlazarFoco(ByVal edt As CapaUtil.TellaNoEditorNumerico, ByVal lfoc As CapaUtil.zClsFoco)
        edt.Focus()
        lfoc.Enfocar(edt)

    End Sub


#Region "Grabar"
    ''' <summary>
    ''' Builds one UPDATE that sets columns VP_PreVenta to VP_PreVenta5 from inputs 1 to 5 in order.
    ''' Each value is formatted by zSQL.Numero.
    ''' </summary>
    Private Sub mtoGrabar()

        Dim tx As String

        Dim col As String

        tx = "Update articulo Set "

        col = "VP_PreVenta"
        tx = tx & col & " = " & CapaUtil.zSQL.Numero(FinalPriceInput1.Value) & ", "

        col = "VP_PreVenta2"
        tx = tx & col & " = " & CapaUtil.zSQL.Numero(FinalPriceInput2.Value) & ", "

        col = "VP_PreVenta3"
        tx = tx & col & " = " & CapaUtil.zSQL.Numero(FinalPriceInput3.Value) & ", "

        col = "VP_PreVenta4"
        tx = tx & col & " = " & CapaUtil.zSQL.Numero(FinalPriceInput4.Value) & ", "

        col = "VP_PreVenta5"
        ' The last assignment ends with a space rather than a comma, so the WHERE clause follows
        ' directly.
        tx = tx & col & " = " & CapaUtil.zSQL.Numero(FinalPriceInput5.Value) & " "

        ' Doubling single quotes keeps the code inside the SQL literal, so A'1 becomes 'A''1'.
        tx = tx & "Where CodArticulo = '" & Replace(eArt.Article.Codigo.ToString, "'", "''") & "'"

        Try
            Using Ta As New CapaUtil.zTableAdapter
                Dim Filas As Integer
                ' Only the Boolean result decides success. A False result becomes an exception
                ' that carries the adapter's ErrorDescripcion.
                If Not Ta.EjecutarNonQuery(Filas, tx) Then Throw New Exception(Ta.ErrorDescripcion)
            End Using

        Catch ex As Exception
            ' The error is shown and not rethrown, so the caller carries on after it returns.
            CapaUtil.zInterCU.MessageBoxOk(ex.Message, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    Private Sub Grabar()
        mtoGrabar()

        ' Set only after mtoGrabar returns.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

#End Region


    ''' <summary>
    ''' On Return, focus moves to the next input chosen by the sender's Name. The keypress is then
    ''' marked handled, so the control does no default processing of it.
    ''' </summary>
    Private Sub txt1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FinalPriceInput1.KeyPress, FinalPriceInput2.KeyPress, FinalPriceInput3.KeyPress,
                                                                                                          FinalPriceInput4.KeyPress, FinalPriceInput5.KeyPress

        Select Case e.KeyChar
            Case ChrW(Keys.Return)
                Select Case sender.Name
                    Case "txt1"
                        focusManager.Enfocar(FinalPriceInput2)
                    Case "txt2"
                        focusManager.Enfocar(FinalPriceInput3)
                    Case "txt3"
                        focusManager.Enfocar(FinalPriceInput4)
                    Case "txt4"
                        focusManager.Enfocar(FinalPriceInput5)
                End Select
                e.Handled = True
        End Select

    End Sub

    ''' <summary>
    ''' iniLfoc must run first, because SelecInicial uses focusManager.
    ''' </summary>
    Private Sub OnLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        iniLfoc()
        SelecInicial()
    End Sub

    Private Sub lblCoste_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmountValue.DoubleClick, DiscountValue.DoubleClick, NewCostValue.DoubleClick,
                                                                                                        OldCostValue.DoubleClick, OriginalPriceValue5.DoubleClick, OriginalPriceValue4.DoubleClick,
                                                                                                        OriginalPriceValue3.DoubleClick, OriginalPriceValue2.DoubleClick, OriginalPriceValue1.DoubleClick

        nCambioCoste = Not nCambioCoste
        If nCambioCoste Then
            Select Case sender.name
                Case "lblC1"
                    ' Markups apply to AmountValue. For example, 100 gives 115, 160, 170, 180 and
                    ' 190.
                    FinalPriceInput1.Value = AmountValue.Value + (AmountValue.Value * 0.15)
                    FinalPriceInput2.Value = AmountValue.Value + (AmountValue.Value * 0.6)
                    FinalPriceInput3.Value = AmountValue.Value + (AmountValue.Value * 0.7)
                    FinalPriceInput4.Value = AmountValue.Value + (AmountValue.Value * 0.8)
                    FinalPriceInput5.Value = AmountValue.Value + (AmountValue.Value * 0.9)
            End Select
        Else
            ' Restores only the single input whose number matches the sender's Name, taking the
            ' value from eArt.
            Select Case sender.name

                Case "lbl1"
                    FinalPriceInput1.Value = eArt.Article.PVP1
                Case "lbl2"
                    FinalPriceInput2.Value = eArt.Article.PVP2
                Case "lbl3"
                    FinalPriceInput3.Value = eArt.Article.PVP3
                Case "lbl4"
                    FinalPriceInput4.Value = eArt.Article.PVP4
                Case "lbl5"
                    FinalPriceInput5.Value = eArt.Article.PVP5
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Saving and closing both go through Grabar.
    ''' </summary>
    Private Sub OnAceptar(ByVal Sender As Object, ByVal e As EventArgs) Handles AcceptButton.Click
        Grabar()

    End Sub

End Class
