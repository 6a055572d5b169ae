' Maintains printer records through the base maintenance class, with shared lookups of a printer
' row or name by code. ImpresionDePrueba runs a test against the loaded printer and returns an
' empty string on success or a message describing what failed. Its path depends on PFN_Tipo:
' positive values go to device helpers, and zero or less either writes control characters directly
' or prints a page through the Windows driver.
Imports System.Windows.Forms
Imports CapaUtil
Imports Perifericos
Imports System.Drawing.Text
Imports System.Drawing.Printing

Public Class ClsImpresoras
    Inherits CapaUtil.zMantenimiento

    Public C As DsImpresoras.ImpresorasRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New DsImpresoras.ImpresorasDataTable)

    End Sub


    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        C = dr
    End Sub

    Protected Overrides Sub ValoresInicialesCabecera(ByRef dr As System.Data.DataRow)
        ' Sets defaults through C, so it relies on C already being bound to the new row.
        C.PFN_Tipo = 0 'Valor por defecto
        C.PFN_Identificador = ""
    End Sub

    Public Shared Function ObtenerImpresora(Codigo As Decimal) As DsImpresoras.ImpresorasRow
        Dim Datos As New DsImpresoras.ImpresorasDataTable

        Dim Adap As New zTableAdapter
        ' Returns the first matching row, or Nothing when the code is not found.
        Adap.Fill(Datos, "*", "Impresoras", "Codigo = '" & Codigo & "'", , False)

        If Datos.Rows.Count > 0 Then
            Return Datos.Rows(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Devuelve el nombre de la impresora que corresponda por el código
    ''' </summary>
    ''' <param name="Codigo">Identificador de la impresora</param>
    ''' <returns>Nombre de la impresora, NOTHING si no existe o es códiog cero</returns>
    ''' <remarks></remarks>
    Public Shared Function NombreImpresora(Codigo As Decimal) As String
        ' Zero or negative codes return Nothing without querying.
        If Codigo <= 0 Then Return Nothing

        Dim Datos As New DsImpresoras.ImpresorasDataTable

        Dim Adap As New zTableAdapter
        Adap.Fill(Datos, "Nombre", "Impresoras", "Codigo = '" & Codigo & "'", , True)

        If Datos.Rows.Count > 0 Then
            Return Datos(0).Nombre
        Else
            Return Nothing
        End If
    End Function

    Public Function ImpresionDePrueba() As String
        ' Returns a message when no printer row is loaded.
        If Not Me.HayDatos Then
            ImpresionDePrueba = "No existe impresora seleccionada"
            Exit Function
        End If

        ' Type 1 is a POS printer, 2 is rejected and 3 is a price display; any other positive type
        ' does nothing and reports success.
        If C.PFN_Tipo > 0 Then
            'Printer Plug And Forget
            If C.PFN_Tipo = 1 Then
                'Impresora Pos
                HAL_SelectorPrnMatrix.DamePrinterPosForNet(C, False)

            ElseIf C.PFN_Tipo = 2 Then
                ImpresionDePrueba = "DISPOSITIVO INCORRECTO"
                Exit Function
            ElseIf C.PFN_Tipo = 3 Then
                'Visor Precios
                Dim Disp = HAL_SelectorDisplay.DameDisplay(C)
                Disp.MensajeCortesia("Linea Prueba 1", "Linea Prueba 2")
            End If
        Else
            'Imprimir página muestra a través de Printer Driver
            If C.Usar_Caracteres_Control Then
                'No  imprimimos a través del win spool system sino por carateres de control

                Dim Impresion As New zClsImpresionGeneral(C)
                ' Stops with a message when the printer cannot be set up for direct output.
                If Not Impresion.HayDatos Then
                    ImpresionDePrueba = "Impresora no válida"
                    Exit Function
                End If
                Impresion.IniciarDocumento()
                Impresion.EscribirTextoCentrado("Prueba de impresión")
                Impresion.EscribirJuegoCaracteresCentrado()

                Impresion.ActivarExpandida()
                Impresion.EscribirTextoCentrado("Expandida")
                Impresion.DesactivarExpandida()

                Impresion.ActivarNegrita()
                Impresion.EscribirTextoCentrado("Negrita")
                Impresion.DesactivarNegrita()

                Impresion.ActivatLetraAlta()
                Impresion.EscribirTextoCentrado("Letra Alta")
                Impresion.DesactivarLetraAlta()

                Impresion.ActivarColor()
                Impresion.EscribirTextoCentrado("Color Rojo")
                Impresion.DesactivarColor()


                ' These lines only announce the drawer and paper-cut steps that follow.
                Impresion.EscribirTextoCentrado("SE VA A ENVIAR LA APERTURA DE CAJON")
                Impresion.EscribirTextoCentrado("SE VA A ENVIAR EL CORTE DE PAPEL")
                Impresion.EscribirTextoCentrado("FIN DE LA PRUEBA")

                Dim iLineasSaltoFinal As Integer = 0
                ' A non-numeric Lineas_Salto_Final leaves 0 feed lines.
                Integer.TryParse(C.Lineas_Salto_Final, iLineasSaltoFinal)
                Impresion.FinalizarDocumento(iLineasSaltoFinal)
                'Enviamos apertura de cajón
                Dim Cj As New HAL_CajonSerie(C)
                ' The drawer is opened after the document is finished; its configuration is
                ' checked only after the attempt.
                Cj.AbrirCajon()

                If Not Cj.BienConfigurado Then
                    ImpresionDePrueba = "Error en apertura de cajón"
                    Exit Function
                End If
            Else
                'Imprimimos a través del win spool system, mediante printer driver desde .net
                Dim pd As New Printing.PrintDocument()
                AddHandler pd.PrintPage, AddressOf PaginaPruebaDriver
                ' StandardPrintController prints without the progress dialog the default
                ' controller shows.
                pd.PrintController = New System.Drawing.Printing.StandardPrintController()
                ' Asignacion must hold the Windows printer name.
                pd.PrinterSettings.PrinterName = C.Asignacion

                Try
                    ' Any print failure is returned as its exception message.
                    pd.Print()
                Catch ex As Exception
                    ImpresionDePrueba = ex.Message
                    Exit Function
                End Try
            End If
        End If

        ImpresionDePrueba = ""

    End Function
    Private Sub PaginaPruebaDriver(sender As Object, pe As System.Drawing.Printing.PrintPageEventArgs)
        ' Draws one page, since HasMorePages is never set; the font is disposed after drawing.
        Dim PrintFont As New Font(FontFamily.GenericSansSerif, 10, FontStyle.Bold, GraphicsUnit.Point)
        pe.Graphics.DrawString("Prueba de Impresión RENVEREL-NET", PrintFont, Brushes.Black, 0, 0)
        PrintFont.Dispose()
    End Sub


End Class
