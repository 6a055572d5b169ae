' Lets the user pick a named block from ParImpre.Txt in the general data folder and returns that
' block's lines as parameters. Seleccionar is the entry point. It fills the combo from the file,
' shows the form modally, and once the form closes returns the cancel flag and the parameter
' array. The accept button reads the file again and copies the chosen block into xParametros. The
' cancel button, an empty selection or a "No" answer leave the flag set.
Imports CapaUtil
Imports CapaUtil.zInterCU
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid

Public Class FormParametrosAutomaticos
    Inherits CapaUtil.FormBaseVisualConPie
    ''' <summary>
    ''' Returned as Cancel. It is set True by a missing file, the cancel button, an empty selection
    ''' or a "No" answer.
    ''' </summary>
    Dim CancelarSeleccion As Boolean
    ''' <summary>
    ''' Only slots 1 to 29 are filled by PonerEnMemoria, and slot 0 is never written.
    ''' </summary>
    Dim xParametros(29) As String
    Dim lineas() As String

    ''' <summary>
    ''' Parametros is assigned even when the selection is cancelled, so callers must check Cancel
    ''' first.
    ''' </summary>
    Public Sub Seleccionar(ByRef Cancel As Boolean, ByRef Parametros() As String)
        CancelarSeleccion = False
        If CargarListaParametros() Then
            ShowDialog()
        End If
        Cancel = CancelarSeleccion
        Parametros = xParametros
    End Sub

    Private Function CargarListaParametros() As Boolean
        CargarListaParametros = True
        Dim contents As String
        Dim IndiceImpre As Integer = 0
        If Not My.Computer.FileSystem.FileExists(zClsAplicacion.Rutas.DatosGenerales & "\ParImpre.Txt") Then
            zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(3671), MessageBoxIcon.Exclamation)
            CancelarSeleccion = True
            CargarListaParametros = False
            Exit Function
        End If
        contents = My.Computer.FileSystem.ReadAllText(zClsAplicacion.Rutas.DatosGenerales & "\ParImpre.Txt")
        lineas = Split(contents, vbCrLf)
        Dim xCadena As String = New String("*"c, 30)
        Dim xEstado As Boolean
        ' A line is added only when the previous line, trimmed, is exactly thirty asterisks, and
        ' xEstado carries that test into the next pass.
        For i As Integer = 0 To lineas.GetUpperBound(0)
            If xEstado Then
                Combo1.Items.Add(lineas(i))
                IndiceImpre = IndiceImpre + 1
            End If
            If lineas(i).Trim = xCadena Then
                xEstado = True
            Else
                xEstado = False
            End If
        Next
    End Function

    Private Sub PonerEnMemoria()
        If Combo1.SelectedItem Is Nothing Then
            CancelarSeleccion = True
            Exit Sub
        End If
        Dim resp As DialogResult
        MessageBoxQuestion(Traducs.Traducs.Traduc(3672), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, resp)
        If resp = DialogResult.No Then
            CancelarSeleccion = True
            Exit Sub
        End If
        Dim archi() As String
        Dim Actu As Boolean = False
        archi = Split(My.Computer.FileSystem.ReadAllText(zClsAplicacion.Rutas.DatosGenerales & "\ParImpre.Txt"), vbCrLf)
        Dim xCadena As String
        Dim IndiceImpre As Integer = 0
        xCadena = New String("*"c, 30)
        ' Selecting "[A]" from the lines "[A]", "x", "y", asterisks, "[B]": "x" and "y" land in
        ' slots 1 and 2, the asterisk line leaves Actu unchanged, and "[B]" clears it.
        For i As Integer = 0 To archi.GetUpperBound(0)
            ' Stops once slot 29 is filled.
            If IndiceImpre = 29 Then Exit For
            If archi(i).Trim <> xCadena Then
                ' This test runs before the header check, so header lines themselves are never
                ' stored.
                If Actu = True AndAlso Mid(archi(i), 1, 1) <> "[" Then
                    IndiceImpre = IndiceImpre + 1
                    xParametros(IndiceImpre) = archi(i)
                End If
                If Mid(archi(i), 1, 1) = "[" Then
                    ' Both sides are trimmed, so a combo entry with trailing spaces still matches
                    ' its header.
                    If archi(i).Trim = Combo1.Text.Trim Then
                        Actu = True
                    Else
                        Actu = False
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub FormParametrosAutomaticos_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Reconozco la combinación de teclas ALT-F4 (CERRAR), para, en su caso, anularla.
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then e.Handled = True
    End Sub

    Protected Overridable Sub TraducirFormulario()
        Funcion2.Text = Traducs.Traducs.Traduc(575)
        Funcion1.Text = Traducs.Traducs.Traduc(577)
        Label2.Text = Traducs.Traducs.Traduc(2589)
        Text = Traducs.Traducs.Traduc(2590)
    End Sub

    Private Sub FormParametrosAutomaticos_Load(sender As Object, e As EventArgs) Handles Me.Load
        TraducirFormulario()
    End Sub

    Private Sub Funcion2_Click(sender As Object, e As EventArgs) Handles Funcion2.Click
        ' The flag is reset first because PonerEnMemoria may set it again.
        CancelarSeleccion = False
        PonerEnMemoria()
        Me.Close()
    End Sub

    Private Sub Funcion1_Click(sender As Object, e As EventArgs) Handles Funcion1.Click
        CancelarSeleccion = True
        Me.Close()

    End Sub
End Class
