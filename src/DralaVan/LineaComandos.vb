' Opens FormPrincipal when started without arguments; otherwise it treats the arguments as a
' command. The IPALL command repeats the form's port check, calls CambiaPuertoIPALL and reports
' errors in message boxes, even from the command line.
Imports System.Windows.Forms

Module LineaComandos

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment.
    ''' </summary>
    <STAThread>
    Sub Main(args() As String)
        If args Is Nothing OrElse args.Length() = 0 Then 'Sin Argumentos = Mostrar Form
            Application.Run(New FormPrincipal)
        Else
            ProcesarLineaComandos(args)
        End If
    End Sub


    Sub ProcesarLineaComandos(Argumentos() As String)
        Console.WriteLine("DralaVan")

        ' The keyword is case-insensitive, so "ipall SQLEXPRESS 1433" gives instance SQLEXPRESS
        ' and port 1433; a fourth argument is ignored.
        If Argumentos.Length() >= 3 AndAlso Argumentos(0).ToUpper() = "IPALL" Then
            Dim sNombreInstanciaSQL As String = Argumentos(1)
            Dim Puerto As Integer = 0
            If Not Integer.TryParse(Argumentos(2), Puerto) OrElse Puerto <= 0 Then
                MessageBox.Show("VALOR DE PUERTO INCORRECTO", "¡ERROR!", MessageBoxButtons.OK)
                Return
            End If
            Console.WriteLine($"Ejecutando IPALL {sNombreInstanciaSQL} {Puerto}")
            Dim sMensajeError As String = CambiaPuertoIPALL(sNombreInstanciaSQL, Puerto)
            If sMensajeError <> "" Then
                MessageBox.Show(sMensajeError, "¡ERROR!", MessageBoxButtons.OK)
            End If
        Else
            MessageBox.Show("COMANDO NO RECONOCIDO", "¡ERROR!", MessageBoxButtons.OK)
        End If

    End Sub


End Module
