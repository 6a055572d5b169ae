' Encodes display operations as ESC-prefixed command strings and queues them in one StringBuilder,
' in call order. ObtenerBufferComandos turns the whole queue into UTF-8 bytes and empties it. Text
' commands are framed as ESC, '.', a one-character selector, the text cut to 75 characters and
' ETX. Positioning commands encode coordinates as characters offset from '0'. FiltroEntrada works
' in the other direction, trimming a prefix from received strings.
Imports System.Text

Public Class ComandosSG15Plus
	Implements IComandosPantalla

	Const ESC As Char = Chr(27)
	Const ETX As Char = Chr(3)

	''' <summary>
	''' Pending commands. Only ObtenerBufferComandos empties the builder, so anything queued and not
	''' collected goes out in front of the next batch.
	''' </summary>
	Dim mSbComandos As StringBuilder

	Sub New()

		mSbComandos = New StringBuilder
		mSbComandos = New StringBuilder

	End Sub

	Public Sub TextoAlineacionAbsoluto(Alineacion As IComandosPantalla.enumAlineacionAbsoluta, Texto As String) Implements IComandosPantalla.TextoAlineacionAbsoluto
		Dim Comando As Char
		' Adding 48 turns the enum's numeric value into its ASCII digit, so a value of 3 becomes
		' '3'.
		Comando = Chr(48 + Alineacion)

		' Texts of 75 or more characters keep their first 75, so 80 characters become 75. A
		' Nothing text throws on Length.
		If Texto.Length >= 75 Then

			Texto = Texto.Substring(0, 75)

		End If
		mSbComandos.Append($"{ESC}.{Comando}{Texto}{ETX}")
	End Sub

	Public Sub TextoAlineacionRelativaHorizontal(AlineacionH As StringAlignment, Texto As String) Implements IComandosPantalla.TextoAlineacionRelativaHorizontal
		Dim Comando As Char
		' '9' is the selector for any alignment other than Center or Far.
		Comando = "9"
		Select Case AlineacionH
			Case StringAlignment.Center
				Comando = ":"
			Case StringAlignment.Far
				Comando = ";"
		End Select

		If Texto.Length >= 75 Then

			Texto = Texto.Substring(0, 75)

		End If
		mSbComandos.Append($"{ESC}.{Comando}{Texto}{ETX}")
	End Sub

	Public Sub TextoAlineacionRelativaVertical(AlineacionV As StringAlignment, Texto As String) Implements IComandosPantalla.TextoAlineacionRelativaVertical
		Dim Comando As Char
		' Same scheme for vertical placement: '<' by default, '=' for Center and '>' for Far.
		Comando = "<"
		Select Case AlineacionV
			Case StringAlignment.Center
				Comando = "="
			Case StringAlignment.Far
				Comando = ">"
		End Select

		If Texto.Length >= 75 Then

			Texto = Texto.Substring(0, 75)

		End If
		mSbComandos.Append($"{ESC}.{Comando}{Texto}{ETX}")
	End Sub

	Public Sub AplicarFuentePorId(NumeroFuente As Integer) Implements IComandosPantalla.AplicarFuentePorId

		' Only 1 selects B1. Every other number, including 2 or negatives, falls back to B0.
		If NumeroFuente = 1 Then
			mSbComandos.Append($"{ESC}B1")
		Else
			mSbComandos.Append($"{ESC}B0")
		End If

	End Sub

	Public Sub Beep() Implements IComandosPantalla.Beep
		mSbComandos.Append($"{ESC}^")
	End Sub

	Public Sub BorrarPantalla() Implements IComandosPantalla.BorrarPantalla
		mSbComandos.Append($"{ESC}%")
	End Sub

	Public Sub DespertarDispositivo() Implements IComandosPantalla.DespertarDispositivo
		mSbComandos.Append($"{ESC}A")

	End Sub

	Public Sub DormirDispositivo() Implements IComandosPantalla.DormirDispositivo
		mSbComandos.Append($"{ESC}@")
	End Sub

	Public Sub MostrarImagenXIdRemota(idImagen As Integer) Implements IComandosPantalla.MostrarImagenXIdRemota
		Dim Comando As Char
		' Ids outside 1 to 4 fall back to 1, so the selector is one of the characters '1' to '4'.
		If idImagen < 1 Or idImagen > 4 Then idImagen = 1
		Comando = Chr(48 + idImagen)
		mSbComandos.Append($"{ESC}X{Comando}")
	End Sub

	Public Sub PedirVersionDispositivo() Implements IComandosPantalla.PedirVersionDispositivo

	End Sub

	Public Sub PosicionarPixel(X As Single, Y As Single) Implements IComandosPantalla.PosicionarPixel
		'ESC + "," + X (0-127) + Y(0-63)


		If X > 127 Then X = 127
		' Clamping keeps the selector codes within 48 to 175 for X and 48 to 111 for Y. CInt then
		' rounds halves to even, so 2.5 becomes 2.
		If X < 0 Then X = 0
		If Y > 63 Then Y = 63
		If Y < 0 Then Y = 0

		mSbComandos.Append($"{ESC},{Chr(48 + CInt(X))}{Chr(48 + CInt(Y))}")

	End Sub

	Public Sub PosicionarTexto(X As Single, Y As Single) Implements IComandosPantalla.PosicionarTexto
		'ESC + "'" + X (0-15) + Y(0-4)

		If X > 15 Then X = 15
		' Columns 0 to 15 and rows 0 to 4 give selector characters '0' to '?' and '0' to '4'.
		If X < 0 Then X = 0
		If Y > 4 Then Y = 4
		If Y < 0 Then Y = 0

		mSbComandos.Append($"{ESC}'{Chr(48 + CInt(X))}{Chr(48 + CInt(Y))}")

	End Sub

	Public Sub Reset() Implements IComandosPantalla.Reset
		mSbComandos.Append($"{ESC}Z")
	End Sub

	Public Sub RetroiluminacionActivar() Implements IComandosPantalla.RetroiluminacionActivar
		mSbComandos.Append($"{ESC}\1")
	End Sub

	Public Sub RetroiluminacionDesactivar() Implements IComandosPantalla.RetroiluminacionDesactivar
		mSbComandos.Append($"{ESC}\0")
	End Sub

	Public Sub ScannerActivar() Implements IComandosPantalla.ScannerActivar
		mSbComandos.Append($"{ESC}[1")
	End Sub

	Public Sub ScannerDesactivar() Implements IComandosPantalla.ScannerDesactivar
		mSbComandos.Append($"{ESC}[0")
	End Sub

	Public Sub Texto(texto As String) Implements IComandosPantalla.Texto
		' Appended raw, without the ESC/ETX frame or the 75-character cut that the aligned
		' variants use.
		mSbComandos.Append([texto])
	End Sub

	Public Function ObtenerBufferComandos() As Byte() Implements IComandosPantalla.ObtenerBufferComandos
		Dim Buffer() As Byte

		' UTF-8 encodes characters such as "€" or "á" as several bytes each. Clearing straight
		' afterwards means each call returns only what was queued since the previous call, and
		' calling it also discards the queue.
		Buffer = System.Text.Encoding.UTF8.GetBytes(mSbComandos.ToString)
		mSbComandos.Remove(0, mSbComandos.Length)
		Return Buffer

	End Function

	Public Function FiltroEntrada(Str As String) As String Implements IComandosPantalla.FiltroEntrada
		Dim inicio As Integer = 1

		' Strings starting with "FF", "P" or "E" lose two characters, and all others lose one,
		' before trimming. For example, "FF123" gives "123" and "X987 " gives "987". An empty
		' string makes Substring throw.
		If Str.StartsWith("FF") Or Str.StartsWith("P") Or Str.StartsWith("E") Then inicio = 2

		Dim strOUT As String = Str.Substring(inicio)

		Return strOUT.Trim
	End Function


End Class
