' Modules that their callers name, written from their callers and
' the TicketBAI rules they follow: the identifier TBAI-NIF-DDMMAA-first 13 characters of the
' signature value-CRC, and the QR address with id, s, nf, i and its own CRC, both CRC-8
' (polynomial x^8+x^2+x+1, start 0) printed as three digits.

Public Module CalculoIdentificativo_TicketBAI

    Public Function IdentificativoTBAI(NIF As String, Fecha As Date, Firma As String) As String
        Dim Cadena As String = "TBAI-" & NIF & "-" & Fecha.ToString("ddMMyy") & "-" & Left(Firma, 13) & "-"
        Return Cadena & CRC8_TicketBAI.Calcula(Cadena)
    End Function

    ''' <summary>
    ''' The identifier printed in two lines: up to the date, and the rest.
    ''' </summary>
    Public Function IdentificativoTBAI_Sublinea1(IdentificativoFiscal As String) As String
        Dim Corte As Integer = PosicionCorte(IdentificativoFiscal)
        Return Left(IdentificativoFiscal, Corte)
    End Function

    Public Function IdentificativoTBAI_Sublinea2(IdentificativoFiscal As String) As String
        Dim Corte As Integer = PosicionCorte(IdentificativoFiscal)
        Return Mid(IdentificativoFiscal & "", Corte + 1)
    End Function

    Private Function PosicionCorte(IdentificativoFiscal As String) As Integer
        Dim Pos As Integer = 0
        For i As Integer = 1 To 3
            Pos = InStr(Pos + 1, IdentificativoFiscal & "", "-")
            If Pos = 0 Then Return Len(IdentificativoFiscal)
        Next
        Return Pos
    End Function

End Module

Public Module CalculoQR_TicketBAI

    Public Function CadenaCodigoQR(CabeceraURL As String, Identificativo As String, Serie As String, Numero As String, ImporteTotal As String) As String
        Dim Cadena As String = CabeceraURL & "?id=" & Uri.EscapeDataString(Identificativo) &
                               "&s=" & Uri.EscapeDataString(Serie & "") &
                               "&nf=" & Uri.EscapeDataString(Numero & "") &
                               "&i=" & Uri.EscapeDataString(ImporteTotal & "")
        Return Cadena & "&cr=" & CRC8_TicketBAI.Calcula(Cadena)
    End Function

End Module

Friend Module CRC8_TicketBAI

    Public Function Calcula(Cadena As String) As String
        Dim crc As Integer = 0
        For Each b As Byte In System.Text.Encoding.UTF8.GetBytes(Cadena)
            crc = crc Xor b
            For i As Integer = 0 To 7
                If (crc And &H80) <> 0 Then
                    crc = ((crc << 1) Xor &H7) And &HFF
                Else
                    crc = (crc << 1) And &HFF
                End If
            Next
        Next
        Return crc.ToString("000")
    End Function

End Module
