Public Class ClsPersonalizacion

    Public Shared CodigoMayorista As Integer

	Private Shared Inicializada As Boolean
	Public Shared ColorLetraMenuIzquierdo As Color = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
    Public Shared ColorLetraSplashTitulo As Color = Color.FromArgb(60, 60, 60)
	Public Shared ColorLetraSplashVersion As Color = Color.Black
	Public Shared ColorTituloLetra As Color = Color.FromArgb(247, 147, 30)
	Public Shared ColorTituloFondo1 As Color = Color.FromArgb(60, 60, 60)
	Public Shared ColorTituloFondo2 As Color = Color.FromArgb(30, 30, 30)


	'Valores prefijados
	Public Shared CadenaMarcaVisible As String
	Public Shared CadenaCopyright As String
	Public Shared ImagenSplash As Image
	Public Shared ImagenMenuGeneral As Image

	Public Shared ExplosionMenuGeneral As Boolean

	Public Shared Sub Inicializar()
		' Guarded by Inicializada, so later calls do nothing. Paths must be initialised first
		' because the file is located under Rutas.DatosGenerales.
		If Inicializada = False Then
			Inicializada = True
			CapaUtil.zClsAplicacion.Rutas.Inicializar()
			zLeerFicheroMayorista()
			zAsignaValoresMayorista()
		End If
	End Sub

    ''' <summary>
    ''' Resets branding to the generic values before applying overrides, so only codes 11 and 21
    ''' change anything. CodigoMayorista stays 0 when no valid file was read.
    ''' </summary>
    Private Shared Sub zAsignaValoresMayorista()
        CadenaMarcaVisible = CapaUtil.zClsAplicacion.CadenaMarca
        CadenaCopyright = "© LORNERO S.L."
        ImagenSplash = Nothing
        ImagenMenuGeneral = Nothing
        ExplosionMenuGeneral = True

        CapaUtil.zClsAplicacion.Mayorista = CodigoMayorista

        Select Case CodigoMayorista
            Case 11
                CadenaMarcaVisible = "BriroMex"
                ImagenSplash = My.Resources.SplashBriroMex
                ImagenMenuGeneral = My.Resources.MenuGeneralBriroMex
                ExplosionMenuGeneral = False
                ColorLetraMenuIzquierdo = CapaUtil.PaletaColoresMenuGeneralLateral.ColorLetra
				ColorLetraSplashTitulo = Color.FromArgb(60, 60, 60)
                ColorLetraSplashVersion = Color.Black
                ColorTituloLetra = Color.FromArgb(235, 146, 93)
                ColorTituloFondo1 = Color.FromArgb(60, 60, 60)
                ColorTituloFondo2 = Color.FromArgb(30, 30, 30)
            Case 21
                CadenaMarcaVisible = "Fenrotra"
                ImagenSplash = My.Resources.SplashFENROTRA
                ImagenMenuGeneral = My.Resources.MenuGeneralFENROTRA
                ExplosionMenuGeneral = False
                ColorLetraMenuIzquierdo = Color.WhiteSmoke
				ColorLetraSplashTitulo = Color.WhiteSmoke
                ColorLetraSplashVersion = Color.FromArgb(200, 200, 200)
                ColorTituloLetra = Color.FromArgb(50, 20, 20)
                ColorTituloFondo1 = Color.FromArgb(220, 220, 220)
                ColorTituloFondo2 = Color.FromArgb(190, 190, 190)
        End Select

	End Sub


	''' <summary>
	''' Expects at least two non-empty lines: a four-digit code other than 0000, then its control
	''' string. A missing file, a read error or any failed check returns silently and leaves
	''' CodigoMayorista unchanged.
	''' </summary>
	Private Shared Sub zLeerFicheroMayorista()
		Dim Fich As String
		Fich = CapaUtil.zClsAplicacion.Rutas.DatosGenerales & "\Mayorista.dat"
		Dim TexFich As String = ""
		Try
			If My.Computer.FileSystem.FileExists(Fich) Then
				TexFich = My.Computer.FileSystem.ReadAllText(Fich)
			End If
		Catch ex As Exception

		End Try
		If TexFich = "" Then Exit Sub
		' Only CRLF separates lines here, so a file with bare LF endings becomes a single entry
		' and is rejected by the next check.
		Dim ArLin() As String = TexFich.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
		If ArLin.GetUpperBound(0) < 1 Then Exit Sub
		Dim CodMay As String = ArLin(0).Trim
		Dim DigCont As String = ArLin(1).Trim
		If CodMay.Length <> 4 OrElse CodMay = "0000" Then Exit Sub
		For i As Integer = 0 To CodMay.Length - 1
			If Not Char.IsNumber(CodMay(i)) Then Exit Sub
		Next
		If DigCont <> zDigitoControlBKI(CodMay) Then Exit Sub
		CodigoMayorista = CInt(CodMay)
	End Sub

	''' <summary>
	''' Computes three weighted digit sums mod 10, so each Hex call yields a single digit. For 1234:
	''' (1+4+12+32)=49→9, (8+8+6+4)=26→6, (2+16+3+16)=37→7, giving "967".
	''' </summary>
	Private Shared Function zDigitoControlBKI(CodDistri As String) As String
		Dim DigControl As String
		Dim Num(4) As Integer
		Dim g(3) As Integer
		Num(1) = CInt(CodDistri(0).ToString)
		Num(2) = CInt(CodDistri(1).ToString)
		Num(3) = CInt(CodDistri(2).ToString)
		Num(4) = CInt(CodDistri(3).ToString)
		g(1) = (Num(1) + Num(2) * 2 + Num(3) * 4 + Num(4) * 8) Mod 10
		g(2) = (Num(1) * 8 + Num(2) * 4 + Num(3) * 2 + Num(4)) Mod 10
		g(3) = (Num(1) * 2 + Num(2) * 8 + Num(3) + Num(4) * 4) Mod 10
		DigControl = Hex(g(1)) & Hex(g(2)) & Hex(g(3))
		zDigitoControlBKI = DigControl
	End Function


End Class
