' Turns SEPA remittance rows into accounting entries and writes them as fixed-width journal text
' or as Sage-style entry objects, or sends them to a listing when no accounting transfer is being
' made. TraspasarRemesas walks the rows and gives each row its own entry number. Each entry
' credits the customer account, debits the payment-method account and, if a commission rate is
' set, adds a commission pair. EscribirLineaDiario builds each Contaplus journal line and appends
' it to _textoDiario. TraspasarRemesas encodes that buffer and _textoSubcuentas with
' _codificacion, writes them to the two binary writers after every row and once more at the end,
' then calls pie once per distinct due-date and terminal pair it recorded.
Option Strict On
Option Explicit On
Option Infer On

Imports CapaDatos
Imports CapaDatos_Gestion
Imports Traducs.Traducs

Partial Public Class ContaplusTransferForm3

    ''' <summary>
    ''' Holds journal lines, each ending in CRLF, that EscribirLineaDiario appends. TraspasarRemesas
    ''' writes the buffer to _escritorDiario and clears it after each remittance row and after the
    ''' loop.
    ''' </summary>
    Private _textoDiario As String
    ''' <summary>
    ''' Written to _escritorSubcuentas and cleared at the same points as _textoDiario, so the two
    ''' outputs are always flushed together.
    ''' </summary>
    Private _textoSubcuentas As String
    Private _auxiliar1 As String
    Private _auxiliar2 As String
    ''' <summary>
    ''' Chooses which 50-character block EscribirLineaDiario writes after the base amount: the
    ''' certified-merchant values from _datosComercioCertificado, or fixed defaults of the same
    ''' width.
    ''' </summary>
    Private _comercioCertificado As Boolean
    Private _datosComercioCertificado() As String
    Private _ficheroDiario As System.IO.FileStream
    ''' <summary>
    ''' Receives the encoded journal text. Both writers must be open before TraspasarRemesas runs,
    ''' because it writes to them unconditionally, even in listing mode.
    ''' </summary>
    Private _escritorDiario As System.IO.BinaryWriter
    Private _ficheroSubcuentas As System.IO.FileStream
    Private _escritorSubcuentas As System.IO.BinaryWriter
    ''' <summary>
    ''' When False, TraspasarRemesas writes no journal lines or entry objects; it sends each
    ''' movement to phr and wraps the run in header and footer text through phq.
    ''' </summary>
    Private _traspasoContable As Boolean
    ''' <summary>
    ''' Checked separately from _formatoSage, so both outputs can be produced in the same run.
    ''' </summary>
    Private _formatoContaplus As Boolean
    Private _formatoSage As Boolean
    ''' <summary>
    ''' Turns the string buffers into bytes before each write, so it sets the byte encoding of both
    ''' output files.
    ''' </summary>
    Private _codificacion As System.Text.Encoding
    Private WithEvents Foco As CapaUtil.zClsFoco

    ''' <summary>
    ''' Builds one fixed-width journal line, left-aligning text fields and right-aligning numeric
    ''' ones, and cutting each to its column width. Numeric arguments that are not numeric or equal
    ''' zero are replaced by zero text of the field's width. Every column has a fixed width except
    ''' Delegacion, which is appended as given.
    ''' </summary>
    Private Sub EscribirLineaDiario(ByVal CodDepartamento As String, ByVal Cta_Retencion As String,
                    ByVal Cod_Diario As String, ByVal fecha As String, ByVal Cod_Cuenta_Cliente As String,
                    ByVal Factura As String, ByVal Importe_Iva As String, ByVal Importe_Retencion As String,
                    ByVal Cta_Iva As String, ByVal Base_Iva As String, ByVal Porcentaje_iva As String,
                    ByVal Porcentaje_retencion As String, ByVal Proyecto As String,
                    ByVal Concepto As String,
                    Optional ByVal ECF As String = " ",
                    Optional ByVal NuevoAsiento As Boolean = False, Optional ByVal PrimerRegistroDeComercio As Boolean = False,
                    Optional ByVal Delegacion As String = " ", Optional ByVal Departamento As String = "1",
                    Optional ByVal Nombre_Fiscal As String = " ", Optional ByVal CIF_Cliente As String = " ",
                    Optional ByVal Serie_Factura As String = "", Optional ByVal Observaciones As String = "")

        Dim Linea As String
        Linea = ""

        ' The text must convert to Decimal or this line throws. For the entry number "98001" the
        ' result is " 98001", right-aligned in six characters.
        Cod_Diario = CDec(Cod_Diario).ToString 'obtiene decimales
        Cod_Diario = Cod_Diario.Trim.PadLeft(6, CChar(" "))
        Cod_Diario = Cod_Diario.Substring(0, 6)
        Linea += Cod_Diario
        ' Parsed with the current culture, which matches callers that pass Date.ToString(). The
        ' reformatted eight-digit date is reused for the entry date and for the last date column.
        Dim REp As Date = CDate(fecha)
        fecha = REp.ToString("yyyyMMdd")
        Linea += fecha
        ' Trim undoes any alignment done by the caller. TraspasarRemesas right-aligns accounts to
        ' 12, but here the account ends up left-aligned, for example "430000001   ".
        Cod_Cuenta_Cliente = Cod_Cuenta_Cliente.Trim.PadRight(12, CChar(" "))
        Cod_Cuenta_Cliente = Cod_Cuenta_Cliente.Substring(0, 12)
        Linea += Cod_Cuenta_Cliente
        Cta_Iva = Cta_Iva.Trim.PadRight(12, CChar(" "))
        Cta_Iva = Cta_Iva.Substring(0, 12)
        Linea += Cta_Iva
        Linea += "            0.00"
        Factura = Factura.Trim.PadRight(25, CChar(" "))
        Factura = Factura.Substring(0, 25)
        Linea += Factura
        Linea += "            0.00"
        ' The project column also gets "0" when empty text is passed, which is what
        ' TraspasarRemesas does, giving "       0".
        If IsNumeric(Proyecto) = True Then
            If CDec(Proyecto) = 0 Then
                Proyecto = "0"
            End If
        Else
            Proyecto = "0"
        End If
        Proyecto = Proyecto.Trim.PadLeft(8, CChar(" "))
        Proyecto = Proyecto.Substring(0, 8)
        Linea += Proyecto 'Proyecto
        Linea += "            0.00"
        If IsNumeric(Porcentaje_iva) = True Then
            If CDec(Porcentaje_iva) = 0 Then
                Porcentaje_iva = "0.00"
            End If
        Else
            Porcentaje_iva = "0.00"
        End If
        ' Padding happens before the comma is replaced, which keeps the length unchanged. "21,00"
        ' becomes "21.00", and anything longer than five characters is cut.
        Porcentaje_iva = Porcentaje_iva.Trim.PadLeft(5, CChar(" "))
        Porcentaje_iva = Porcentaje_iva.Replace(",", ".")
        Porcentaje_iva = Porcentaje_iva.Substring(0, 5)
        Linea += Porcentaje_iva
        If IsNumeric(Porcentaje_retencion) = True Then
            If CDec(Porcentaje_retencion) = 0 Then
                Porcentaje_retencion = "0.00"
            End If
        Else
            Porcentaje_retencion = "0.00"
        End If
        Porcentaje_retencion = Porcentaje_retencion.Trim.PadLeft(5, CChar(" "))
        Porcentaje_retencion = Porcentaje_retencion.Replace(",", ".")
        Porcentaje_retencion = Porcentaje_retencion.Substring(0, 5)
        Linea += Porcentaje_retencion
        Concepto = Concepto.Trim.PadRight(10, CChar(" "))
        Concepto = Concepto.Substring(0, 10)
        Linea += Concepto
        ' TraspasarRemesas passes the terminal's department code here, so only its first three
        ' characters reach the line.
        CodDepartamento = CodDepartamento.Trim.PadRight(3, CChar(" "))
        CodDepartamento = CodDepartamento.Substring(0, 3)
        Linea += CodDepartamento
        ' TraspasarRemesas passes the terminal's project value here, cut to six characters.
        Cta_Retencion = Cta_Retencion.Trim.PadRight(6, CChar(" "))
        Cta_Retencion = Cta_Retencion.Substring(0, 6)
        Linea += Cta_Retencion
        ' Fixed defaults for columns that this transfer never fills; each literal matches its
        ' column width.
        Linea += " "
        Linea += "     0"
        Linea += "0"
        Linea += "     0"
        Linea += "        0.000000"
        Linea += "            0.00"
        Linea += "            0.00"
        Linea += " "
        Linea += " "
        Linea += "    "
        Linea += "     "
        Linea += "            0.00"
        Linea += "2"
        ' TraspasarRemesas puts the debit amount in this slot and the credit amount in
        ' Importe_Retencion, matching the D and H it passes to phr. The trailing spaces in the
        ' zero text disappear with the Trim below.
        If IsNumeric(Importe_Iva) = True Then
            If CDec(Importe_Iva) = 0 Then
                Importe_Iva = "0.00            "
            End If
        Else
            Importe_Iva = "0.00 "
        End If
        ' "      12,50" trims to "12,50" and becomes "           12.50", right-aligned in 16 with
        ' a period as decimal separator.
        Importe_Iva = Importe_Iva.Trim.PadLeft(16, CChar(" "))
        Importe_Iva = Importe_Iva.Replace(",", ".")
        Importe_Iva = Importe_Iva.Substring(0, 16)
        Linea += Importe_Iva
        If IsNumeric(Importe_Retencion) = True Then
            If CDec(Importe_Retencion) = 0 Then
                Importe_Retencion = "0.00            "
            End If
        Else
            Importe_Retencion = "0.00            "
        End If
        Importe_Retencion = Importe_Retencion.Trim.PadLeft(16, CChar(" "))
        Importe_Retencion = Importe_Retencion.Replace(",", ".")
        Importe_Retencion = Importe_Retencion.Substring(0, 16)
        Linea += Importe_Retencion
        If IsNumeric(Base_Iva) = True Then
            If CDec(Base_Iva) = 0 Then
                Base_Iva = "0.00"
            End If
        Else
            Base_Iva = "0.00"
        End If
        Base_Iva = Base_Iva.Trim.PadLeft(16, CChar(" "))
        Base_Iva = Base_Iva.Replace(",", ".")
        Base_Iva = Base_Iva.Substring(0, 16)
        Linea += Base_Iva
        Linea += "F"
        Linea += "          "

        ' When this flag is set, _datosComercioCertificado must have at least seven entries.
        ' Indices 1 to 4 are read and overwritten with their formatted form; index 6 is only read. Index 1 is
        ' padded but not cut, so it must be one character.
        If _comercioCertificado = True Then 'Comercio Certificado - Crear Documento
            _datosComercioCertificado(1) = _datosComercioCertificado(1).Trim.PadLeft(1, CChar(" "))
            Linea += _datosComercioCertificado(1) 'Clasificacion con el comercio certificado
            ' A certified quantity that is zero or not numeric becomes "0", right-aligned in
            ' eight.
            If IsNumeric(_datosComercioCertificado(2)) = True Then
                If CDec(_datosComercioCertificado(2)) = 0 Then
                    _datosComercioCertificado(2) = "0"
                End If
            Else
                _datosComercioCertificado(2) = "0"
            End If
            _datosComercioCertificado(2) = _datosComercioCertificado(2).Trim.PadLeft(8, CChar(" "))
            _datosComercioCertificado(2) = _datosComercioCertificado(2).Substring(0, 8)
            Linea += _datosComercioCertificado(2)
            If IsNumeric(_datosComercioCertificado(3)) = True Then
                If CDec(_datosComercioCertificado(3)) = 0 Then
                    _datosComercioCertificado(3) = "0.00"
                End If
            Else
                _datosComercioCertificado(3) = "0.00"
            End If
            _datosComercioCertificado(3) = _datosComercioCertificado(3).Trim.PadLeft(16, CChar(" "))
            _datosComercioCertificado(3) = _datosComercioCertificado(3).Replace(",", ".")
            _datosComercioCertificado(3) = _datosComercioCertificado(3).Substring(0, 16)
            Linea += _datosComercioCertificado(3)


            If IsNumeric(_datosComercioCertificado(4)) = True Then
                If CDec(_datosComercioCertificado(4)) = 0 Then
                    _datosComercioCertificado(4) = "0.00"
                End If
            Else
                _datosComercioCertificado(4) = "0.00"
            End If
            _datosComercioCertificado(4) = _datosComercioCertificado(4).Trim.PadLeft(16, CChar(" "))
            _datosComercioCertificado(4) = _datosComercioCertificado(4).Replace(",", ".")
            _datosComercioCertificado(4) = _datosComercioCertificado(4).Substring(0, 16)
            Linea += _datosComercioCertificado(4)

            Linea += "T" 'Comercio certificado factura borrador
            ' REp is reused for the certified document date, while fecha keeps the journal date
            ' for the columns further on.
            REp = CDate(_datosComercioCertificado(6))
            Linea += REp.ToString("yyyyMMdd")
        Else
            ' Fills the same 50 characters as the certified branch (1 + 8 + 16 + 16 + 1 + 8), so
            ' the following columns stay in place whichever branch runs.
            Linea += " "
            Linea += "       0"
            Linea += "            0.00"
            Linea += "            0.00"
            Linea += "F" 'Comercio certificado factura borrador
            Linea += "        " 'Fecha factura borrador
        End If

        Linea += "E" 'Codigo bienes corrientes
        Linea += "F" 'Inversion sujeto pasivo
        Linea += "     0"
        Linea += "F" 'Codigo int.op.ENB.entid.es.Prov
        Linea += "      " 'Num Doc Coincide
        Linea += "      " 'Fecha Doc Coincide
        Linea += "F" 'Iva caja
        Linea += "        " 'Num Doc Exencion
        ' Every call from TraspasarRemesas passes False, so the entry date, series, observations
        ' and the E/G flags below are written as blanks of the same width.
        If NuevoAsiento = True Then
            Linea += fecha 'Fecha de Asiento
        Else
            Linea += "        " 'Fecha de Asiento
        End If
        Linea += "     " 'Centro Analitica
        Linea += "          " 'Divisas Conta.Analítica
        Linea += " 0.00" 'Divisas Conta.Analítica
        Linea += " 0.00" 'Divisas Conta.Analítica
        Linea += "     0" 'Divisas Conta.Analítica
        Linea += "            0.00" 'Divisas Conta.Analítica
        Linea += New String(" "c, 200)
        ' Not padded or cut, so callers must pass exactly one character, as TraspasarRemesas does
        ' with " ". A longer value shifts every later column.
        Linea += Delegacion

        ' Right-aligned in eight; the default "1" becomes "       1".
        Departamento = Departamento.Trim.PadLeft(8, CChar(" "))
        Departamento = Departamento.Substring(0, 8)
        Linea += Departamento
        Nombre_Fiscal = Nombre_Fiscal.Trim.PadRight(40, CChar(" "))
        Nombre_Fiscal = Nombre_Fiscal.Substring(0, 40)
        Linea += Nombre_Fiscal
        CIF_Cliente = CIF_Cliente.Trim.PadRight(40, CChar(" "))
        CIF_Cliente = CIF_Cliente.Substring(0, 40)
        Linea += CIF_Cliente
        If NuevoAsiento = True Then
            Linea += "1" 'Documento Relacionado De Facturas Recibidas
        Else
            Linea += "0" 'Documento Relacionado De Facturas Recibidas
        End If
        ' Serie_Factura and Observaciones reach the line only when NuevoAsiento is True. Otherwise
        ' blanks of the same width keep the layout.
        If NuevoAsiento = True Then
            Serie_Factura = Serie_Factura.Trim.PadRight(15, CChar(" "))
            Serie_Factura = Serie_Factura.Substring(0, 15)
            Linea += Serie_Factura 'Serie inicio 
        Else
            Linea += "               "
        End If
        If NuevoAsiento = True Then
            Observaciones = Observaciones.Trim.PadRight(40, CChar(" "))
            Observaciones = Observaciones.Substring(0, 40)
            Linea += Observaciones 'Observaciones
        Else
            Linea += New String(" "c, 40)
        End If
        Linea += "         " 'CIF europeo
        Linea += "F" 'CIF europeo
        Linea += "          " 'CIF europeo
        Linea += "F" 'CIF europeo
        Linea += "F" 'CIF europeo
        Linea += "            0.00" 'Exportaciones
        Linea += "            " 'Exportaciones
        Linea += "0" 'Serie con número de documento            
        Linea += New String(" "c, 40) 'Datos adicionales 1
        If NuevoAsiento = True Then
            Linea += "E"
        Else
            Linea += " "
        End If
        If NuevoAsiento = True Then
            Linea += "G"
        Else
            Linea += " "
        End If
        Linea += New String(" "c, 40) 'Datos adicionales 3
        Linea += "F" 'Con Recargo de Equivalencia
        Linea += New String(" "c, 4) 'Sociedad Garantía      
        Linea += New String(" "c, 15) 'Sociedad Garantía      
        Linea += New String(" "c, 12) 'Sociedad Garantía 
        Linea += New String(" "c, 8) 'Sociedad Garantía      
        Linea += "            0.00" 'Sociedad Garantía      
        Linea += New String(" "c, 40) 'Sociedad Garantía 
        Linea += New String(" "c, 12) 'Sociedad Garantía      
        Linea += New String(" "c, 8) 'Sociedad Garantía      
        Linea += "            0.00" 'Sociedad Garantía      
        Linea += New String(" "c, 40) 'Sociedad Garantía 
        Linea += "  " 'Tipo Factura Bien
        Linea += "F" 'Tipo Factura Bien
        Linea += "0" 'Tipo Factura Bien
        Linea += New String(" "c, 25) 'RE caja 1
        Linea += "0" 'RE caja 2
        Linea += " 0" 'RE caja 2
        Linea += " 0" 'RE caja 2
        Linea += "F" 'RE caja 3
        Linea += New String(" "c, 8) 'RE caja 4
        Linea += "            0.00" 'IVA CAJA TOTAL
        Linea += New String(" "c, 32) 'RE caja 5
        Linea += "            0.00" 'RE caja 5
        Linea += New String(" "c, 88) 'RE caja 5
        Linea += "F" 'RE caja 5 booleano
        Linea += New String(" "c, 40) 'RE caja 6                
        Linea += " 0"
        Linea += " 0"
        Linea += New String(" "c, 8)
        Linea += " 0"
        Linea += New String(" "c, 11)
        Linea += "            0.00" 'fecha_pago
        Linea += "F"
        Linea += "F"
        Linea += " 0"
        Linea += New String(" "c, 40) 'CopiaSEPA
        Linea += "0"
        Linea += " 1"
        Linea += " 1"
        Linea += " 1"
        Linea += " 1"
        Linea += New String(" "c, 40)
        Linea += New String(" "c, 40)
        Linea += " 1"
        Linea += "            0.00"
        Linea += "F"
        Linea += "1"
        ' The reformatted journal date is written again here.
        Linea += fecha
        Linea += New String(" "c, 40)

        ' Only buffered here; nothing reaches the file until TraspasarRemesas writes _textoDiario.
        _textoDiario &= Linea & vbCrLf

    End Sub

    ''' <summary>
    ''' Produces one entry per remittance row, numbered upwards from 98001. The entry has a customer
    ''' line on the credit side and a payment-method line on the debit side, using the same amount
    ''' text and due date. A commission pair is added when the terminal's payment method has a
    ''' nonzero commission rate. It also records each distinct due-date and terminal pair for the
    ''' final pie calls.
    ''' </summary>
    Private Sub TraspasarRemesas(ByVal Remesas As DsRemesasSEPA.VistaRemesasHosteleriaSEPADataTable,
                    ByVal FechaInicial As Date, ByVal FechaFinal As Date)

        ' Reloaded only when the terminal changes, to supply the department code and project
        ' shared by every line of an entry.
        Dim zFunc As New TraspasoContable(False, False)
        Dim Adaptador As New CapaUtil.zTableAdapter
        Dim VistaRemeHosteleria As DsRemesasSEPA.VistaRemesasHosteleriaSEPARow
        Dim ImporteTotal As Decimal
        Dim DescripcionFactura, RazonSocial, NumAsiento As String
        Dim Linea() As String
        Dim FrmPagoConExp As DsConfigPGC.Config_PGC_FormasPagoRow
        Dim CtaFrmaPago, NomreFrmePago, CtaComisionBanco As String
        Dim AplicarComision As Boolean
        Dim CoefCom As Decimal
        ' Slots 1 to 5 hold NIF, full address, town, province and postal code; slot 0 is never
        ' used.
        ReDim Linea(5)
        Dim Servidor_Delegacion As String
        Dim Concepto As String
        Concepto = ""
        Servidor_Delegacion = ""

        'Para poder validar, comprobamos los servidores que hay ..
        Dim ID_Servidor As Decimal = -1
        ' Parallel 1-based arrays of the distinct pairs: TServidor holds due dates and ImpFacturas
        ' holds terminal numbers. Slot 0 holds only placeholder values, and NumServidores counts
        ' the pairs.
        Dim TServidor() As Date, ImpFacturas() As Decimal
        Dim NumServidores As Integer


        ReDim TServidor(0)
        ReDim ImpFacturas(0)
        NumServidores = 0
        TServidor(0) = CapaUtil.zSQL.FechaMinima
        ImpFacturas(0) = -1

        ' Built without zero padding, so day 5 of month 3 gives "5/3/" followed by the year. These
        ' strings are used only in the listing header and footer.
        Dim _FechaInicial As String = CStr(FechaInicial.Day) & "/" & CStr(FechaInicial.Month) & "/" & CStr(FechaInicial.Year)
        Dim _FechaFinal As String = CStr(FechaFinal.Day) & "/" & CStr(FechaFinal.Month) & "/" & CStr(FechaFinal.Year)
        Dim Texto As String
        If Me._traspasoContable = False Then
            Texto = Traduc(5686) & _FechaInicial & Traduc(5672) & _FechaFinal & "**"
            phq(Texto)
        End If



        ' Seeds the entry counter. It is incremented before each row, so the first entry is 98001.
        ' PadLeft(5) has no effect from then on, because the value already has five digits.
        Dim ImporteActProf As Decimal = 98000
        Dim zCliente As New CustomerLookup(False, False, False, False, False)

        For Each VistaRemeHosteleria In Remesas.Rows
            'Averiguar El Proyecto y el departamento            
            If VistaRemeHosteleria.Terminal <> ID_Servidor Then
                zFunc.Leer(VistaRemeHosteleria.Terminal)
                Concepto = zFunc.Servidor.Cod_Departamento.Trim
                Servidor_Delegacion = zFunc.Servidor.Proyecto

                ID_Servidor = VistaRemeHosteleria.Terminal
            End If

            ImporteActProf += 1
            NumAsiento = ImporteActProf.ToString.Trim.PadLeft(5, "0"c)

            ' When the customer is not found, the account is blank and the name is generic. All
            ' five Linea slots are cleared so that values from the previous row do not carry over.
            If zCliente.Leer(VistaRemeHosteleria.Codigo_Cliente) = True Then
                CtaFrmaPago = zCliente.Cliente.Cuenta_PGC 'Cta Cliente
                RazonSocial = zCliente.Cliente.Nombre_Fiscal
                Linea(1) = zCliente.Cliente.Nif.Trim
                Linea(2) = CustomerLookup.DireccionCompleta(zCliente.Cliente.Direccion,
                                                            zCliente.Cliente.Numero_SDO)
                Linea(3) = zCliente.Cliente.Poblacion.Trim
                Linea(4) = zCliente.Cliente.Provincia.Trim
                Linea(5) = zCliente.Cliente.Codigo_Postal

            Else
                CtaFrmaPago = ""
                RazonSocial = "Clientes Varios"
                Dim I3 As Integer
                For I3 = 1 To 5
                    Linea(I3) = ""
                Next
            End If


            ' This right-aligned form goes to php, the Sage entry and phr. EscribirLineaDiario
            ' re-trims the account and left-aligns it.
            CtaFrmaPago = CtaFrmaPago.Trim.PadLeft(12, CChar(" "))


            ' For series "A" and number 15 this gives "FRA.A-15". NumFactura pads the series to
            ' two characters and right-aligns the number in eight, inside "F. [" and "]".
            DescripcionFactura = "FRA." & VistaRemeHosteleria.Num_Serie & "-" & VistaRemeHosteleria.Num_Factura.ToString
            Dim NumFactura As String
            NumFactura = "F. [" & VistaRemeHosteleria.Num_Serie.Trim.PadRight(2, CChar(" ")) & VistaRemeHosteleria.Num_Factura.ToString.Trim.PadLeft(8, CChar(" ")) & "]"


            ' The text keeps the current culture's decimal separator. EscribirLineaDiario changes
            ' commas to periods, but phr receives the text as is.
            Texto = CapaUtil.zDecimales.bDecPrecioParaTotal(VistaRemeHosteleria.Importe).ToString
            Texto = Texto.Trim.PadLeft(11, CChar(" "))


            If Me._traspasoContable = True Then
                If Me._formatoContaplus = True Then
                    ' Texto fills the credit slot and "0" fills the debit slot. The NIF and
                    ' company name are passed as Serie_Factura and Observaciones, which the line
                    ' ignores because NuevoAsiento is False.
                    EscribirLineaDiario(Concepto, Servidor_Delegacion, NumAsiento, VistaRemeHosteleria.Fecha_Vto.ToString, CtaFrmaPago, DescripcionFactura, "0", Texto,
                         "", "", "", "", "",
                         "", " ", False, False, " ", "1", " ", " ",
                         Linea(1),
                         RazonSocial)
                    php(CtaFrmaPago, RazonSocial, Linea(1), Linea(2), Linea(3), Linea(4), Linea(5), "", "", "", False, True)
                End If

                ' The Sage entry and the subaccount record carry the unformatted amount and date,
                ' not the padded text used in the journal line.
                If Me._formatoSage = True Then
                    Dim ApunteCliente As New TraspasoContable.LineaApunte
                    ApunteCliente.NumeroDocumento = "0"
                    ApunteCliente.Departamento = Concepto
                    ApunteCliente.Proyecto = Servidor_Delegacion
                    ApunteCliente.NumAsiento = NumAsiento
                    ApunteCliente.Fecha = VistaRemeHosteleria.Fecha_Vto
                    ApunteCliente.FechaFactura = VistaRemeHosteleria.Fecha_Vto
                    ApunteCliente.FechaRecepcion = VistaRemeHosteleria.Fecha_Vto
                    ApunteCliente.Cuenta = CtaFrmaPago
                    ApunteCliente.Comentario = NumFactura
                    ApunteCliente.ImporteHaber = VistaRemeHosteleria.Importe
                    ApunteCliente.Nif = Linea(1)
                    ApunteCliente.Nombre = RazonSocial
                    pig(ApunteCliente)

                    Dim SubcuentaCliente As New TraspasoContable.EntrySummary
                    SubcuentaCliente.Cuenta = CtaFrmaPago
                    SubcuentaCliente.Nombre = RazonSocial
                    SubcuentaCliente.Nif = Linea(1)
                    SubcuentaCliente.Direccion = Linea(2)
                    SubcuentaCliente.Poblacion = Linea(3)
                    SubcuentaCliente.Provincia = Linea(4)
                    SubcuentaCliente.CodPostal = Linea(5)
                    SubcuentaCliente.DocumentoCif = True
                    pif(SubcuentaCliente)
                End If
            Else

                'GuardaLineaAAsientoContable o de remesa

                phr(VistaRemeHosteleria.Fecha_Vto.ToString, CtaFrmaPago, DescripcionFactura, "H", Texto)
            End If

            ' A missing configuration and a configuration with a blank account are handled the
            ' same way: blank account, no name and no commission.
            FrmPagoConExp = TraspasoContable.FormaPagoServidor(VistaRemeHosteleria.Terminal.ToString, VistaRemeHosteleria.Forma_De_Pago.ToString)
            If IsNothing(FrmPagoConExp) = True Then
                CtaFrmaPago = "          "
                NomreFrmePago = ""
                CtaComisionBanco = ""
                AplicarComision = False
                CoefCom = 0
            Else
                CtaFrmaPago = FrmPagoConExp.Cuenta_PGC
                If CtaFrmaPago.Trim <> "" Then
                    NomreFrmePago = PaymentFormCodeMapper.NombreFormaPago(FrmPagoConExp.Forma_Pago)
                    CtaComisionBanco = FrmPagoConExp.Cuenta_PGC_Comision
                    ' A rate of zero turns the commission off, even when a commission account is
                    ' set.
                    If FrmPagoConExp.Dto_Comision_Bancaria <> 0 Then
                        AplicarComision = True
                        CoefCom = FrmPagoConExp.Dto_Comision_Bancaria
                    Else
                        AplicarComision = False
                        CoefCom = 0
                    End If
                Else
                    CtaFrmaPago = "          "
                    NomreFrmePago = ""
                    CtaComisionBanco = ""
                    AplicarComision = False
                    CoefCom = 0
                End If
            End If
            ' The ten-space placeholder trims to empty and becomes twelve spaces, so an
            ' unconfigured account is still written at full width.
            CtaFrmaPago = CtaFrmaPago.Trim.PadLeft(12, CChar(" "))

            If Me._traspasoContable = True Then
                If Me._formatoContaplus = True Then
                    ' The mirror of the customer line: Texto in the debit slot, so the debit and
                    ' credit sides of the entry balance.
                    EscribirLineaDiario(Concepto, Servidor_Delegacion, NumAsiento, VistaRemeHosteleria.Fecha_Vto.ToString, CtaFrmaPago, DescripcionFactura, Texto, "0",
                         "", "", "", "", "",
                         "", "", False, False, " ", "1", " ", " ",
                         "",
                         "")
                    php(CtaFrmaPago, NomreFrmePago, "", "", "", "", "", "", "", "", False, False)
                End If

                If Me._formatoSage = True Then
                    Dim ApunteFormaPago As New TraspasoContable.LineaApunte
                    ApunteFormaPago.NumeroDocumento = "0"
                    ApunteFormaPago.Departamento = Concepto
                    ApunteFormaPago.Proyecto = Servidor_Delegacion
                    ApunteFormaPago.NumAsiento = NumAsiento
                    ApunteFormaPago.Fecha = VistaRemeHosteleria.Fecha_Vto
                    ApunteFormaPago.FechaFactura = VistaRemeHosteleria.Fecha_Vto
                    ApunteFormaPago.FechaRecepcion = VistaRemeHosteleria.Fecha_Vto
                    ApunteFormaPago.Cuenta = CtaFrmaPago
                    ApunteFormaPago.Comentario = NumFactura
                    ApunteFormaPago.ImporteDebe = VistaRemeHosteleria.Importe
                    pig(ApunteFormaPago)

                    Dim SubcuentaFormaPago As New TraspasoContable.EntrySummary
                    SubcuentaFormaPago.Cuenta = CtaFrmaPago
                    SubcuentaFormaPago.Nombre = NomreFrmePago
                    pif(SubcuentaFormaPago)
                End If
            Else

                phr(VistaRemeHosteleria.Fecha_Vto.ToString, CtaFrmaPago, DescripcionFactura, "D", Texto)
            End If

            ' Percentage of the row amount: for example, 200 at a rate of 1.5 gives 3. The
            ' commission debits CtaComisionBanco and credits the payment-method account, within
            ' the same entry number.
            If AplicarComision = True Then
                'Añadir 4 líneas al asiento
                ImporteTotal = VistaRemeHosteleria.Importe * CoefCom / 100D
                Texto = CapaUtil.zDecimales.bDecPrecioParaTotal(ImporteTotal).ToString
                Texto = Texto.Trim.PadLeft(11, CChar(" "))
                ' The description holds the terminal number, and it is also used as the name for
                ' both subaccount records.
                DescripcionFactura = "COMISIÓN BANCARIA " & VistaRemeHosteleria.Terminal.ToString
                If Me._traspasoContable = True Then
                    If Me._formatoContaplus = True Then
                        EscribirLineaDiario(Concepto, Servidor_Delegacion, NumAsiento, VistaRemeHosteleria.Fecha_Vto.ToString, CtaComisionBanco, DescripcionFactura, Texto, "0",
                             "", "", "", "", "",
                             "", "", False, False, " ", "1", " ", " ",
                             "",
                             "")
                        php(CtaComisionBanco, DescripcionFactura, "", "", "", "", "", "", "", "", False, False)

                        EscribirLineaDiario(Concepto, Servidor_Delegacion, NumAsiento, VistaRemeHosteleria.Fecha_Vto.ToString, CtaFrmaPago, DescripcionFactura, "0", Texto,
                             "", "", "", "", "",
                             "", "", False, False, " ", "1", " ", " ",
                             "",
                             "")
                        php(CtaFrmaPago, DescripcionFactura, "", "", "", "", "", "", "", "", False, False)
                    End If

                    If Me._formatoSage = True Then
                        Dim ApunteComision As New TraspasoContable.LineaApunte
                        ApunteComision.NumeroDocumento = "0"
                        ApunteComision.Departamento = Concepto
                        ApunteComision.Proyecto = Servidor_Delegacion
                        ApunteComision.NumAsiento = NumAsiento
                        ApunteComision.Fecha = VistaRemeHosteleria.Fecha_Vto
                        ApunteComision.FechaFactura = VistaRemeHosteleria.Fecha_Vto
                        ApunteComision.FechaRecepcion = VistaRemeHosteleria.Fecha_Vto
                        ApunteComision.Cuenta = CtaComisionBanco
                        ApunteComision.Comentario = DescripcionFactura
                        ApunteComision.ImporteDebe = ImporteTotal
                        pig(ApunteComision)

                        Dim ApunteContrapartida As New TraspasoContable.LineaApunte
                        ApunteContrapartida.NumeroDocumento = "0"
                        ApunteContrapartida.Departamento = Concepto
                        ApunteContrapartida.Proyecto = Servidor_Delegacion
                        ApunteContrapartida.NumAsiento = NumAsiento
                        ApunteContrapartida.Fecha = VistaRemeHosteleria.Fecha_Vto
                        ApunteContrapartida.FechaFactura = VistaRemeHosteleria.Fecha_Vto
                        ApunteContrapartida.FechaRecepcion = VistaRemeHosteleria.Fecha_Vto
                        ApunteContrapartida.Cuenta = CtaFrmaPago
                        ApunteContrapartida.Comentario = DescripcionFactura
                        ApunteContrapartida.ImporteHaber = ImporteTotal
                        pig(ApunteContrapartida)

                        Dim SubcuentaComision As New TraspasoContable.EntrySummary
                        SubcuentaComision.Cuenta = CtaComisionBanco
                        SubcuentaComision.Nombre = DescripcionFactura
                        pif(SubcuentaComision)

                        Dim SubcuentaContrapartida As New TraspasoContable.EntrySummary
                        SubcuentaContrapartida.Cuenta = CtaFrmaPago
                        SubcuentaContrapartida.Nombre = DescripcionFactura
                        pif(SubcuentaContrapartida)
                    End If
                Else
                    phr(VistaRemeHosteleria.Fecha_Vto.ToString, CtaComisionBanco, DescripcionFactura, "D", Texto)
                    phr(VistaRemeHosteleria.Fecha_Vto.ToString, CtaFrmaPago, DescripcionFactura, "H", Texto)
                End If
            End If

            ' Written after every row, so the buffers never grow past one row's text. When nothing
            ' was buffered, an empty byte array is written.
            Me._escritorDiario.Write(Me._codificacion.GetBytes(_textoDiario))
            Me._escritorSubcuentas.Write(Me._codificacion.GetBytes(_textoSubcuentas))
            _textoDiario = ""
            _textoSubcuentas = ""

            'Comprobar si existe ya el servidor para crear su factura-resumen de consumos de servidor
            'En este caso, comprobamos si ya existe el grupo fecha-servidor
            Dim Ii As Integer
            Dim EncontradoServidor As Boolean
            EncontradoServidor = False
            ' Linear search over the pairs recorded so far. A pair matches only when both the due
            ' date and the terminal are equal.
            For Ii = 1 To NumServidores
                If VistaRemeHosteleria.Fecha_Vto = TServidor(Ii) AndAlso VistaRemeHosteleria.Terminal = ImpFacturas(Ii) Then
                    EncontradoServidor = True
                    Exit For
                End If
            Next
            ' Each new pair grows both arrays by one slot and stores the pair at the same index in
            ' each, which keeps them parallel.
            If EncontradoServidor = False Then
                NumServidores += 1
                ReDim Preserve TServidor(NumServidores)
                ReDim Preserve ImpFacturas(NumServidores)
                TServidor(NumServidores) = VistaRemeHosteleria.Fecha_Vto
                ImpFacturas(NumServidores) = VistaRemeHosteleria.Terminal
            End If
        Next

        ' Footer for the listing, matching the header written before the loop.
        If Me._traspasoContable = False Then
            Texto = Traduc(5687) & _FechaInicial & Traduc(5672) & _FechaFinal & "**"
            phq(Texto)
        End If

        ' Catches any text buffered after the last per-row flush. This write also runs when
        ' Remesas has no rows.
        Me._escritorDiario.Write(Me._codificacion.GetBytes(_textoDiario))
        Me._escritorSubcuentas.Write(Me._codificacion.GetBytes(_textoSubcuentas))
        _textoDiario = ""
        _textoSubcuentas = ""

        Dim ConSdo As Integer
        ' Called once per distinct pair, in the order the pairs were first seen, always with the
        ' argument "Re".
        For ConSdo = 1 To NumServidores
            pie(ImpFacturas(ConSdo), TServidor(ConSdo), "Re")
        Next

    End Sub

End Class
