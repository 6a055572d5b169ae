''' <summary>
''' Implements a keystroke-driven calculator whose whole expression is kept as text in mPantalla,
''' with the Display event raised after every change so a view can show it. Digit, point and
''' operator methods each split the screen into the operand being typed and the text before it, then
''' append to it. Igual strips trailing operators, resolves a trailing percentage, tokenizes the
''' text and evaluates it strictly left to right with no precedence. For that reason Operacion
''' refuses to mix + with * or /, or to add anything after a binary subtraction, and shows a warning
''' instead. The Resultado and EntrandoNumero flags decide whether the next key continues the
''' expression or starts a new one.
''' </summary>
Public Class zClsCalculadora

#Region "Declaraciones Privadas"
    ''' <summary>
    ''' True once Igual has shown a result or "Error"; the next digit or point then resets the
    ''' calculator, while an operator keeps the result as its first operand.
    ''' </summary>
    Private Resultado As Boolean
    ''' <summary>
    ''' Decimal separator of the current culture, re-read on every reset.
    ''' </summary>
    Private ComaDecimal As String
    ''' <summary>
    ''' False means the next digit replaces the whole screen instead of appending to it.
    ''' </summary>
    Public EntrandoNumero As Boolean
#End Region

#Region "Eventos"
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Muestra la cadena que hay que mostrar en la pantalla de la calculadora.")>
    Public Event Display(ByVal Cadena As String)
#End Region

#Region "Variables Públicas"
    Private mPantalla As String
    ''' <summary>
    ''' When True, leading zeros are kept, so "0" then "5" shows "05" instead of "5".
    ''' </summary>
    Private mCerosIzquierda As Boolean = False
#End Region

    ''' <summary>
    ''' The Display raised by Inicializar here reaches no handler, because none can be attached
    ''' before the constructor returns.
    ''' </summary>
    Public Sub New()
        Inicializar()
    End Sub

#Region "Métodos Privados"

    ''' <summary>
    ''' Clears the screen and both flags and raises Display with the empty text.
    ''' </summary>
    Private Sub Inicializar()
        EntrandoNumero = False
        Resultado = False
        mPantalla = ""
        ComaDecimal = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        RaiseEvent Display(mPantalla)
    End Sub

#End Region

#Region "Propiedades"
    <System.ComponentModel.Category("Mireto")>
    <System.ComponentModel.Description("Devuelve o establece el contenido de la pantalla.")>
    Public Property Pantalla() As String
        Get
            Pantalla = mPantalla
        End Get
        Set(ByVal Valor As String)
            ' Reset runs first, so EntrandoNumero is False and the next digit replaces the
            ' assigned text, while an operator or point appends to it.
            Inicializar()
            mPantalla = Valor
            RaiseEvent Display(mPantalla)
        End Set
    End Property

    Public Property CerosALaIzquierda() As Boolean
        Get
            Return mCerosIzquierda
        End Get
        Set(ByVal value As Boolean)
            mCerosIzquierda = value
        End Set
    End Property
#End Region

#Region "Métodos Públicos"
    Public Sub C()
        Inicializar()
    End Sub
    ''' <summary>
    ''' Deletes the last character and marks input as in progress, so following digits append to
    ''' what remains.
    ''' </summary>
    Public Sub BS()
        If mPantalla.Length > 0 Then
            mPantalla = mPantalla.Substring(0, mPantalla.Length - 1)
        End If
        EntrandoNumero = True
        RaiseEvent Display(mPantalla)
    End Sub
    ''' <summary>
    ''' Digits outside 0 to 9 are ignored.
    ''' </summary>
    Public Overloads Sub Numero(ByVal num As Integer)
        If num < 0 Or num > 9 Then
            Exit Sub
        Else
            Numero(num.ToString())
        End If
    End Sub
    Public Sub Numero00()
        Me.Numero("00")
    End Sub
    Public Sub Numero0()
        Me.Numero("0")
    End Sub
    Public Sub Numero1()
        Me.Numero("1")
    End Sub
    Public Sub Numero2()
        Me.Numero("2")
    End Sub
    Public Sub Numero3()
        Me.Numero("3")
    End Sub
    Public Sub Numero4()
        Me.Numero("4")
    End Sub
    Public Sub Numero5()
        Me.Numero("5")
    End Sub
    Public Sub Numero6()
        Me.Numero("6")
    End Sub
    Public Sub Numero7()
        Me.Numero("7")
    End Sub
    Public Sub Numero8()
        Me.Numero("8")
    End Sub
    Public Sub Numero9()
        Me.Numero("9")
    End Sub
    ''' <summary>
    ''' Adds the decimal separator to the current operand unless it already has one: "" becomes
    ''' "0.", "-" becomes "-0.", and "12+" becomes "12+0." when the separator is ".".
    ''' </summary>
    Public Sub Punto()
        Dim numeroEntrando As String
        Dim anteriores As String
        If Resultado Then
            Inicializar()
        End If
        numeroEntrando = NumeroQueEstamosEntrando()
        anteriores = NumerosAnteriores()
        '--- Se comprueba si se está aplicando un porcentaje ---
        If anteriores.Length >= 1 Then
            ' An operand cannot follow a percentage.
            If anteriores.Substring(anteriores.Length - 1) = "%" Then
                Exit Sub
            End If
        End If

        If numeroEntrando.IndexOf(ComaDecimal) < 0 Then
            Select Case numeroEntrando
                Case ""
                    numeroEntrando = "0" & ComaDecimal
                Case "-"
                    numeroEntrando = "-0" & ComaDecimal
                Case Else
                    numeroEntrando = numeroEntrando & ComaDecimal
            End Select
            mPantalla = NumerosAnteriores() & numeroEntrando
            RaiseEvent Display(mPantalla)
            EntrandoNumero = True
        End If
    End Sub
    Public Sub Suma()
        Me.Operacion("+")
    End Sub
    Public Sub Resta()
        Me.Operacion("-")
    End Sub
    Public Sub Multiplicacion()
        Me.Operacion("*")
    End Sub
    Public Sub Division()
        Me.Operacion("/")
    End Sub
    ''' <summary>
    ''' On a lone number this appends "%". After an earlier operand it appends "%" and evaluates at
    ''' once.
    ''' </summary>
    Public Sub Porcentaje()
        Me.Operacion("%")
    End Sub
    Public Sub Igual()
        Dim porcent As Boolean = False
        Dim valorPorcentaje As Decimal = 0
        Dim aplicarPorc As String = ""
        ' A blank screen means nothing to evaluate.
        If mPantalla.Trim() = "" Then Exit Sub '--- No ha habido ninguna operación ---

        mPantalla = mPantalla.ToUpper
        '--- Se elimina el último operador ---
        Dim ultimoCaracter As String = mPantalla.Substring(mPantalla.Length - 1)
        ' Two trailing operators are stripped, so "5*-" is evaluated as "5".
        If ultimoCaracter = "+" Or ultimoCaracter = "-" Or ultimoCaracter = "*" Or ultimoCaracter = "/" Then
            mPantalla = mPantalla.Substring(0, mPantalla.Length - 1)
        End If
        ultimoCaracter = If(mPantalla.Length > 0, mPantalla.Substring(mPantalla.Length - 1), "")
        If ultimoCaracter = "+" Or ultimoCaracter = "-" Or ultimoCaracter = "*" Or ultimoCaracter = "/" Then
            mPantalla = mPantalla.Substring(0, mPantalla.Length - 1)
        End If
        If mPantalla.Trim() = "" Then Exit Sub
        '--- Se comprueba si se aplica un porcentaje ---
        Dim Operadores() As Char = New Char() {"+", "-", "*", "/"}
        ' The search starts at index 1 so a leading minus sign does not count. A lone number,
        ' including "50%", skips evaluation and leaves the screen and flags untouched.
        If mPantalla.IndexOfAny(Operadores, 1) >= 0 Then
            If mPantalla.Substring(mPantalla.Length - 1) = "%" Then
                porcent = True
                '--- Se quita el % ---
                mPantalla = mPantalla.Substring(0, mPantalla.Length - 1)
                ' Walks back to the operator before the percent operand; a "-" counts only after a
                ' digit, otherwise it is that operand's sign. For "200*-10%", aplicarPorc is "*"
                ' and valorPorcentaje is -10.
                Dim posicion As Integer = mPantalla.Length
                '--- Se busca el número por el que hay que calcular el porcentaje ---
                While (aplicarPorc = "" And posicion > 0)
                    posicion = posicion - 1
                    ultimoCaracter = mPantalla.Substring(posicion, 1)
                    If (ultimoCaracter = "-" And posicion - 1 >= 0) Then
                        If IsNumeric(mPantalla.Substring(posicion - 1, 1)) Then
                            aplicarPorc = ultimoCaracter
                        End If
                    Else
                        If ultimoCaracter = "+" Or ultimoCaracter = "*" Or ultimoCaracter = "/" Then
                            aplicarPorc = ultimoCaracter
                        End If
                    End If
                End While
                '--- Se saca el número sobre el que se va a aplicar el porcentaje ---
                valorPorcentaje = CDec(mPantalla.Substring(posicion + 1))
                ' The percent operand and its operator are cut off, so only the part before them
                ' is evaluated: "200+10%" evaluates "200".
                mPantalla = mPantalla.Substring(0, posicion)
            End If

            Dim resultado1 As Decimal
            Try
            ' Tokenizes into at most 51 operands. A "-" arriving while the current operand is
            ' still empty becomes its sign, so "5*-2" yields 5 and -2 with operator "*".
            Dim valores(50) As String
            Dim operadores2(50) As String
            Dim i As Integer = 0
            For pos As Integer = 0 To mPantalla.Length - 1 Step 1
                ultimoCaracter = mPantalla.Substring(pos, 1)
                If ultimoCaracter = "-" And valores(i) = "" Then
                    valores(i) = "-"
                Else
                    If ultimoCaracter = "+" Or ultimoCaracter = "-" Or ultimoCaracter = "*" Or ultimoCaracter = "/" Then
                        operadores2(i) = ultimoCaracter
                        i += 1
                    Else
                        valores(i) += ultimoCaracter
                    End If
                End If
            Next pos
                ' Operands are applied strictly left to right: "10-4-3" gives 3.
                resultado1 = CType(valores(0), Decimal)
                For pos As Integer = 1 To i Step 1
                    If operadores2(pos - 1) = "+" Then resultado1 += CType(valores(pos), Decimal)
                    If operadores2(pos - 1) = "-" Then resultado1 -= CType(valores(pos), Decimal)
                    If operadores2(pos - 1) = "*" Then resultado1 *= CType(valores(pos), Decimal)
                    If operadores2(pos - 1) = "/" Then resultado1 /= CType(valores(pos), Decimal)
                Next pos
                ' The percentage is applied to the evaluated value X: "*" gives X*p/100, "/" gives
                ' X*100/p, "+" gives X+X*p/100, and "-" gives X-X*p/100. So "200+10%" gives 220.
                If porcent Then
                    If aplicarPorc = "*" Then resultado1 = resultado1 * valorPorcentaje / 100
                    If aplicarPorc = "/" Then resultado1 = resultado1 * 100 / valorPorcentaje
                    If aplicarPorc = "+" Then resultado1 = resultado1 + (resultado1 * valorPorcentaje / 100)
                    If aplicarPorc = "-" Then resultado1 = resultado1 - (resultado1 * valorPorcentaje / 100)
                End If

                mPantalla = resultado1.ToString()
            Catch ex As Exception
                ' Conversion failures, division by zero and more than 51 operands all end here.
                mPantalla = "Error"
            Finally
                ' Both the normal and the error path mark a finished result, so the next digit
                ' starts over.
                EntrandoNumero = False
                Resultado = True
                RaiseEvent Display(mPantalla)
            End Try
        End If
    End Sub
#End Region

#Region "Métodos Privados"
    ''' <summary>
    ''' Returns the index before the operand being typed, or -1 when the whole screen is that
    ''' operand. A binary "-" is treated as the operand's sign: for "12-3" it returns 1, so the
    ''' current operand is "-3". For "12*-3" it returns the index of "*".
    ''' </summary>
    Private Function PosicionUltimaOperacion() As Integer
        For pos As Integer = mPantalla.Length - 1 To 0 Step -1
            Dim Operador As String = mPantalla.Substring(pos, 1)
            If Operador = "+" Or Operador = "*" Or Operador = "/" Or Operador = "%" Then
                Return pos
            Else
                If Operador = "-" And pos > 0 Then
                    Dim OpAux As String = mPantalla.Substring(pos - 1, 1)
                    If OpAux <> "+" And OpAux <> "*" And OpAux <> "/" And OpAux <> "%" Then Return pos - 1
                End If
            End If
        Next pos
        Return -1
    End Function
    Private Function NumeroQueEstamosEntrando() As String
        Return mPantalla.Substring(PosicionUltimaOperacion() + 1)
    End Function
    Private Function NumerosAnteriores() As String
        Return mPantalla.Substring(0, PosicionUltimaOperacion() + 1)
    End Function
    ''' <summary>
    ''' "00" passes the 0 to 9 check because it converts to 0.
    ''' </summary>
    Private Overloads Sub Numero(ByVal num As String)
        If num.Trim = "" Then Exit Sub
        If Not IsNumeric(num) Then Exit Sub
        If CType(num, Integer) < 0 Or CType(num, Integer) > 9 Then Exit Sub

        If Resultado Then Inicializar()

        ' Starts a fresh expression after a reset or after Pantalla was assigned.
        If Not EntrandoNumero Then mPantalla = ""

        Dim numeroEntrando As String = NumeroQueEstamosEntrando()
        Dim anteriores As String = NumerosAnteriores()
        '--- Se comprueba si se está aplicando un porcentaje ---
        If anteriores.Length >= 1 Then
            If anteriores.Substring(anteriores.Length - 1) = "%" Then Exit Sub
        End If

        ' Without leading zeros, "00" on an empty or "0" operand adds a single zero.
        If (num = "00" And ((numeroEntrando = "0") Or (numeroEntrando = ""))) And Not mCerosIzquierda Then
            num = "0"
        End If
        ' A lone zero is replaced by the typed digit: "12+0" then "5" gives "12+5", and "-0" then
        ' "5" gives "-5".
        If numeroEntrando = "0" And Not mCerosIzquierda Then numeroEntrando = ""
        If numeroEntrando = "-0" And Not mCerosIzquierda Then numeroEntrando = "-"
        numeroEntrando = numeroEntrando & num
        mPantalla = NumerosAnteriores() & numeroEntrando
        RaiseEvent Display(mPantalla)
        EntrandoNumero = True
    End Sub
    ''' <summary>
    ''' Checks the key against the screen, then either appends the operator, turns a "-" into a
    ''' sign, or refuses the key.
    ''' </summary>
    Private Sub Operacion(ByVal oper As String)
        Dim numeroEntrando As String = NumeroQueEstamosEntrando()
        Dim anteriores As String = NumerosAnteriores()

        If anteriores.Length >= 1 Then
            Dim ultimoCaracter As String = anteriores.Substring(anteriores.Length - 1)
            ' A percentage ends the expression, and a second operator cannot follow one unless it
            ' is a minus sign.
            If (ultimoCaracter = "%") _
            Or (((numeroEntrando.Trim() = "") And (ultimoCaracter = "+" Or ultimoCaracter = "-" Or ultimoCaracter = "*" Or ultimoCaracter = "/")) And (oper <> "-")) Then Exit Sub

            ' A second minus on a lone "-" operand removes that minus: "12-" becomes "12", and
            ' "5*-" becomes "5*".
            If numeroEntrando = "-" And oper = "-" Then
                '--- Se permite el cambio de - a + cambiando el último signo de la pantalla ---
                mPantalla = mPantalla.Substring(0, mPantalla.Length - 1)
                RaiseEvent Display(mPantalla)
                Exit Sub
            End If
        Else
            If (oper = "%") And (numeroEntrando.Trim() = "") Then Exit Sub
        End If

        ' A minus on an empty, "0" or "." operand is a sign, not subtraction: "5*" becomes "5*-".
        If oper = "-" Then
            If (numeroEntrando = "") Or (numeroEntrando = "0") Or (numeroEntrando = ".") Then
                If numeroEntrando = "" Then numeroEntrando = "-"
                If numeroEntrando = "0" Then numeroEntrando = "-0"
                If numeroEntrando = "." Then numeroEntrando = "-0."
                GoTo Fin
            End If
        End If

        ' Evaluation has no precedence, so mixed expressions are blocked. Any "-" after a
        ' non-operator is a subtraction and blocks every further operator. The scan ends as soon
        ' as a "-" is found at index 0.
        Dim operacionMixta As Boolean = False
        If (oper = "*" Or oper = "/") And mPantalla.IndexOf("+") >= 0 Then operacionMixta = True
        If (oper = "+" Or oper = "-") And (mPantalla.IndexOf("*") >= 0 Or mPantalla.IndexOf("/") >= 0) Then operacionMixta = True
        Dim pos As Integer = mPantalla.IndexOf("-", 0)
        While pos > 0 And operacionMixta = False
            Dim ultimoCaracter As String = mPantalla.Substring(pos - 1, 1)
            If ultimoCaracter <> "+" And ultimoCaracter <> "-" And ultimoCaracter <> "*" And ultimoCaracter <> "/" Then operacionMixta = True
            pos = mPantalla.IndexOf("-", pos + 1)
        End While
        If operacionMixta Then
            zInterCU.MessageBoxRENVEREL(traducs.traducs.Traduc(6370), zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        If oper = "+" Or oper = "-" Or oper = "*" Or oper = "/" Then numeroEntrando = numeroEntrando & oper
        ' After an earlier operand, the current operand is normalized through Decimal.TryParse,
        ' becoming 0 if it cannot be parsed, and the whole expression is evaluated. "200+10" then
        ' "%" shows 220.
        If oper = "%" Then
            If (anteriores.Trim = "") Then '--- Porcentaje de un número ---
                numeroEntrando = numeroEntrando & oper
            Else '--- Porcentaje de un resultado ---
                Dim pant As Decimal = 0
                Decimal.TryParse(numeroEntrando, pant)
                numeroEntrando = pant.ToString() & oper
                mPantalla = anteriores & numeroEntrando
                Me.Igual()
                Exit Sub
            End If
        End If

Fin:
        ' Clearing Resultado lets an operator continue from a shown result: "220" then "+" gives
        ' "220+".
        mPantalla = anteriores & numeroEntrando
        RaiseEvent Display(mPantalla)
        EntrandoNumero = True
        Resultado = False
    End Sub
#End Region
End Class
