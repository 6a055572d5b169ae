''' <summary>
''' Shows a modal challenge-and-response dialog. PasswordAcertado creates two random five-digit
''' codes, shows them, and waits until the user accepts or cancels. Accept checks the typed text
''' against a six-digit value that EncriptaT builds from the same two codes, and closes the dialog
''' only on a match. The HeAcertadoPassword field carries the result back to the caller after
''' ShowDialog returns.
''' </summary>
Public Class FormPasswordActualizacionPuntual

    Private HeAcertadoPassword As Boolean
    Private CodigoEntrada1 As String
    Private CodigoEntrada2 As String

    Public Function PasswordAcertado() As Boolean
        Me.HeAcertadoPassword = False
        ' CodigoEntrada fills both code fields by reference, so they must be set here before the
        ' Accept handler recomputes the expected value.
        Me.lblCodigoEntrada.Text = Me.CodigoEntrada(CodigoEntrada1, CodigoEntrada2)
        Me.ShowDialog()
        Return Me.HeAcertadoPassword
    End Function

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        HeAcertadoPassword = False
        Me.Close()
    End Sub
    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        Dim PassEntrada As String = Me.txtPassword.Text.Trim
        Dim PassCalculado As String = Me.EncriptaT(CodigoEntrada1, CodigoEntrada2)
        ' Surrounding spaces in the typed value are trimmed. On a mismatch the dialog stays open
        ' so the user can try again.
        If PassCalculado <> PassEntrada Then
            MessageBox.Show("PASSWORD INCORRECTO", InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.txtPassword.Focus()
            Exit Sub
        End If
        HeAcertadoPassword = True
        Me.Close()
    End Sub
    Private Function CodigoEntrada(ByRef Parte1 As String, ByRef Parte2 As String) As String
        Randomize()
        Dim Entrada As String
        Dim v As Double
        Dim i As Integer

        Entrada = ""
        For i = 1 To 5
            ' Int(Rnd()*10) gives one digit from 0 to 9. Str puts a leading space before a
            ' non-negative number, and Trim removes it.
            v = Int(Rnd() * 10)
            Entrada = Entrada + Trim(Str(v))
        Next

        Parte1 = Entrada

        Entrada = ""

        For i = 1 To 5

            v = Int(Rnd() * 10)
            Entrada = Entrada + Trim(Str(v))
        Next

        Parte2 = Entrada

        Return Parte1 + " - " + Parte2


    End Function
    Private Function EncriptaT(ByVal s1 As String, ByVal s2 As String) As String
        Dim c1(5) As String
        Dim c2(5) As String
        Dim Candado(6) As String
        Dim v As Double

        ' Padding only matters for codes shorter than five digits. Index 0 of each array is never
        ' used.
        s1 = s1.PadLeft(5, "0"c)
        s2 = s2.PadLeft(5, "0"c)

        For i = 1 To 5
            c1(i) = Mid(s1, i, 1)
            c2(i) = Mid(s2, i, 1)
        Next


        '1 :Suma1 a la tercera posición de P1
        v = Val(c1(3))
        v = (v + 1) Mod 10
        Candado(1) = Trim(Str(v))

        'Suma 2 a la quinta posición de P2
        v = Val(c2(5))
        v = (v + 2) Mod 10
        Candado(2) = Trim(Str(v))

        'Suma 3 a la quinta de P1
        v = Val(c1(5))
        v = (v + 3) Mod 10
        Candado(3) = Trim(Str(v))

        'Suma 4 a la cuarta de P2
        v = Val(c2(4))
        v = (v + 4) Mod 10
        Candado(4) = Trim(Str(v))

        'Suma 5 a la tercera de P2
        v = Val(c2(3))
        v = (v + 5) Mod 10
        Candado(5) = Trim(Str(v))

        'Suma 6 a la cuarta de P1
        v = Val(c1(4))
        v = (v + 6) Mod 10
        Candado(6) = Trim(Str(v))

        ' Each digit comes from one code digit plus an offset, modulo 10. Example: codes 12345 and
        ' 67890 give 4, 2, 8, 3, 3, 0, which makes "428330".
        Return Candado(1) + Candado(2) + Candado(3) + Candado(4) + Candado(5) + Candado(6)

    End Function

End Class
